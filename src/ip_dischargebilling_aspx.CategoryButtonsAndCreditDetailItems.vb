Option Explicit On


Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Builds the pharmacy-bills control as a read-only text input styled as a button, and stores
    ''' it in the phybtn field so other page code can reach it. The DebuggerNonUserCode attribute
    ''' lets the debugger step over this builder, as it does for every builder in this class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlphybtn() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        ' The field is assigned before any attribute is set. The field and the local variable are
        ' the same instance, so every setting below is visible through phybtn.
        phybtn = ctrl
        ' Setting TemplateControl to the page ties the new control to this page instance when it
        ' resolves things such as relative paths and data-binding expressions.
        ctrl.TemplateControl = Me
        ' Attributes written through IAttributeAccessor go straight into the attribute collection
        ' and render as written. Type "text" together with readonly gives a non-editable box whose
        ' value acts as the caption.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "phybtn"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ' The value is the visible caption. The "[F7]" is only caption text, and nothing here
        ' binds a key to the control.
        ctrl.Value = "Pharmacy Bills [F7]"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Pharmacy Bills")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:110px")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the procedure-bills control with the same read-only text-input pattern and stores it
    ''' in prcbtn. The caption is rendered exactly as set, including the "[F8]" text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlprcbtn() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        prcbtn = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "prcbtn"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.Value = "Procedure Bills[F8]"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Procedure Bills")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        ' The inline width matches the pharmacy control, so these two captions render at the same
        ' fixed width.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width:110px")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the allocation control in allocBtn with the same pattern. No inline width is set, so
    ''' its width comes only from the NewButton and btnStyle classes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlallocBtn() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        allocBtn = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "allocBtn"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.Value = "Allocation"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Allocation Details")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the package-billing control in btnPackBilling. It follows the allocation control:
    ''' read-only text input, caption in Value, tooltip in title, no inline width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnPackBilling() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        btnPackBilling = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "btnPackBilling"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.Value = "Package Billing"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Package Billing")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the change-category control in chgbtn with the same pattern as the other category
    ''' buttons. It differs only in being switched off at creation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchgbtn() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        chgbtn = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "chgbtn"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.Value = "Change Category"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Change Category Name in Print")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton btnStyle")
        ' With Visible set to False the server renders no markup for this control at all. Nothing
        ' with id chgbtn reaches the browser unless server code sets Visible back to True before
        ' rendering.
        ctrl.Visible = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the category-wise-total checkbox and stores it in chkCategoryTotal. It is created
    ''' from inside the divCatwiseTotal builder, which places it in that div's child list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkCategoryTotal() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox = New System.Web.UI.HtmlControls.HtmlInputCheckBox()
        chkCategoryTotal = ctrl
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkCategoryTotal"
        ' Vertical centring keeps the checkbox level with the label text rendered right after it.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: middle;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds an inline-block div holding the category-wise-total checkbox and its label. It stores
    ''' the div in divCatwiseTotal. The children are added through IParserAccessor in render order:
    ''' leading whitespace, the checkbox, then the label markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldivCatwiseTotal() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        divCatwiseTotal = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "divCatwiseTotal"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: inline-block;")
        Dim checkBox As System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        ' The whitespace literal reproduces the markup's line break and indentation, so the
        ' rendered HTML keeps the same layout.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        ' The checkbox is built here, inside the div builder, so it becomes a child of the div and
        ' not of the page.
        checkBox = __BuildControlchkCategoryTotal()
        parser.AddParsedSubObject(checkBox)
        ' The label's for attribute names chkCategoryTotal, the same ID given to the checkbox. A
        ' click on the label toggles the box when the rendered id matches. The pointer cursor
        ' signals that the label can be clicked.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        <label for=""chkCategoryTotal"" style=""cursor: pointer;"">" & vbCrLf & "                                            Category wise total</label>" & vbCrLf & "                                    "))
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the literal that opens the services table and writes its header row. A
    ''' DataBoundLiteralControl created with (3, 2) holds three static strings and two data-bound
    ''' slots. It renders them interleaved as static 0, bound 0, static 1, bound 1, static 2. Each
    ''' bound slot lands inside the single-quoted style attribute of the Tax-Cash and Tax-Credit
    ''' headers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ' The first static string ends with "style='". Whatever the DataBinding handler puts in
        ' slot 0 therefore becomes the style value of the Tax-Cash header, and static string 1
        ' begins by closing that quote.
        ctrl.SetStaticString(0, vbCrLf & "                                            <table id=""rptservicesTable"" class=""CommonTable"" style=""width: 100%; margin-top: -9px!important"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "                                                <thead>" & vbCrLf & "                                                    <tr>" & vbCrLf & "                                                        <th style=""text-align: left; width: 5%;"">Sl#" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                        <th style=""text-align: left; width: 15%;"">Procedure Category" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                        <th style=""text-align: right; width: 10%;"">Gross Amount" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                        <th style=""text-align: right; width: 10%;"">Discount Amount" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                        <th style=""text-align: right; width: 10%;"">Net Amount" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                        <th width=""10%"" style='")
        ctrl.SetStaticString(1, "'>Tax-Cash" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                        <th width=""10%"" style='")
        ctrl.SetStaticString(2, "'>Tax-Credit" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                        <th style=""text-align: right; width: 10%;"">Patient Pay" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                        <th style=""text-align: right; width: 10%;"">Credit Amount" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                        <th style=""text-align: right; width: 10%;"">Package Amount" & vbCrLf & "                                                        </th>" & vbCrLf & "                                                    </tr>" & vbCrLf & "                                                </thead>" & vbCrLf & "                                        ")
        ' The slots stay empty until DataBinding fires. The style values are only filled when the
        ' owning repeater item is data-bound, and a render without binding leaves both styles
        ' empty.
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control28
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills both header style slots from the page's hidTaxenabled value. When the value is exactly
    ''' "N", each slot gets "Display:none", so the Tax-Cash and Tax-Credit headers are hidden. Any
    ''' other value, including an empty one, gives "text-align: right;". For example, "N" renders
    ''' &lt;th width="10%" style='Display:none'&gt;Tax-Cash.
    ''' </summary>
    Public Sub __DataBind__control28(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 1 repeats the same expression as slot 0. The two tax headers are therefore always
        ' hidden or shown together.
        target.SetDataBoundString(1, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Fills the template container passed in by adding the header literal as its only child. It
    ''' runs once for each container it is called with. The literal's binding container must be a
    ''' RepeaterItem, because the DataBinding handler casts it to one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control27(ByVal __ctrl As System.Web.UI.Control)
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control28()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Builds the literal that opens a data row. Using (2, 1) gives two static strings around one
    ''' bound slot. The slot sits right after "&lt;tr ", so its text becomes the row's attribute
    ''' list, followed by the opening of the serial-number cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                            <body>" & vbCrLf & "                                                <tr ")
        ctrl.SetStaticString(1, ">" & vbCrLf & "                                                    <td style=""width: 5%; text-align: left;"">" & vbCrLf & "                                                        ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control30
        Return ctrl
    End Function

    Public Sub __DataBind__control30(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Marks category total rows. When the item's Slno is an empty string, the row gets
        ' class='clsCategrytotal'; otherwise the slot is empty. For example, Slno "3" renders <tr
        ' >, and Slno "" renders <tr class='clsCategrytotal'>. DataItem is typed Object, so the
        ' ("Slno") lookup is resolved at runtime by name.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(Container.DataItem("Slno") = "", "class='clsCategrytotal'", ""), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the read-only serial-number box for one row. Every row reuses the ID tblSLNO. Each
    ''' RepeaterItem is a naming container, so the rendered ids still differ per row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.ID = "tblSLNO"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: left;")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control31
        Return ctrl
    End Function

    ''' <summary>
    ''' Copies the row's Slno into the box during data binding. Convert.ToString with the current
    ''' culture formats the value. It returns an empty string for Nothing or DBNull, so a total row
    ''' shows an empty serial cell.
    ''' </summary>
    Public Sub __DataBinding__control31(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("Slno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the read-only, left-aligned box that shows the row's procedure category name, using
    ''' the same pattern as the serial-number box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.ID = "tblPRCD"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "text-align: left;")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control32
        Return ctrl
    End Function

    ''' <summary>
    ''' Takes the value from the item's Category field. The data source must expose that field name,
    ''' because the lookup happens by name at runtime.
    ''' </summary>
    Public Sub __DataBinding__control32(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("Category"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds a hidden input named tblCATGcode for each row. It carries the category code in the
    ''' page without displaying it, and the value posts back with the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "tblCATGcode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control33
        Return ctrl
    End Function

    ''' <summary>
    ''' Sets the hidden value from Categorycode. This field is separate from the displayed Category
    ''' text, so code reading the row can use the code while the user sees the name.
    ''' </summary>
    Public Sub __DataBinding__control33(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("Categorycode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the per-row hidden input hidPkcode. Its value comes from the item's Pkcode field when
    ''' the row is bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidPkcode"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control34
        Return ctrl
    End Function

    Public Sub __DataBinding__control34(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("Pkcode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the per-row hidden input hfNonInsured. Its value comes from the item's Noninsured
    ''' field, converted to text with the current culture.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfNonInsured"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control35
        Return ctrl
    End Function

    Public Sub __DataBinding__control35(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("Noninsured"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the per-row hidden input hfCopay. It holds the row's CopayAmt field as text once the
    ''' row is bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hfCopay"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control36
        Return ctrl
    End Function

    Public Sub __DataBinding__control36(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Numeric amounts are turned into text with the server's current culture, so decimal
        ' separators follow that culture in the posted-back value.
        target.Value = System.Convert.ToString(Container.DataItem("CopayAmt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the read-only gross-amount box. The deciml class is shared by every amount box in the
    ''' row, so styling or script aimed at that class affects all of them alike.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.ID = "tblGRAMNT"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control37
        Return ctrl
    End Function

    Public Sub __DataBinding__control37(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("Grossamnt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the read-only discount box. It follows the same pattern as the gross-amount box and
    ''' is filled from the item's discount field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.ID = "tblDISc"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control38
        Return ctrl
    End Function

    Public Sub __DataBinding__control38(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("discount"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the read-only net-amount box. It is filled from the item's netamnt field and styled
    ''' like the other amount boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.ID = "tblNETAMT"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control39
        Return ctrl
    End Function

    Public Sub __DataBinding__control39(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("netamnt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the literal that closes the net-amount cell and opens the next cell. Its single bound
    ''' slot sits inside that cell's style attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td width=""10%"" style='")
        ctrl.SetStaticString(1, "'>" & vbCrLf & "                                                        ")
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control40
        Return ctrl
    End Function

    ''' <summary>
    ''' Uses the same hidTaxenabled test as the header. When the value is "N", the cell gets
    ''' "Display:none" and hides together with the Tax-Cash header; otherwise it is right-aligned
    ''' like the visible header. This keeps body cells lined up with the header columns.
    ''' </summary>
    Public Sub __DataBind__control40(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the read-only box placed in that tax cell. While the cell is hidden, the box is
    ''' rendered but not displayed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As System.Web.UI.HtmlControls.HtmlInputText
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputText = New System.Web.UI.HtmlControls.HtmlInputText()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.ID = "tblPtpayTax"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control41
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the box from the item's ptpayTax field during binding, converted with the current
    ''' culture.
    ''' </summary>
    Public Sub __DataBinding__control41(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputText = CType(sender, System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("ptpayTax"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the per-row hidden input tblInsch. The readonly and class attributes are still
    ''' written into its markup, although a hidden input shows nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.ID = "tblInsch"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control42
        Return ctrl
    End Function

    ''' <summary>
    ''' Sets the hidden value from the item's Instax field. It travels with the row on postback
    ''' without being shown.
    ''' </summary>
    Public Sub __DataBinding__control42(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("Instax"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the per-row hidden input tblNoninsch, with the same attributes as tblInsch. It
    ''' attaches __DataBinding__control43, so its value is set when the owning repeater item is
    ''' data-bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As System.Web.UI.HtmlControls.HtmlInputHidden = New System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "readonly")
        ctrl.ID = "tblNoninsch"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "rptlabel deciml")
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control43
        Return ctrl
    End Function

End Class
End Namespace
