' Builds the controls for one row of a repeater template that lists room rent detail lines, then
' fills each control from a named column of that row's data item. Each __BuildControl function
' creates one control, sets its ID and markup attributes, and attaches a matching DataBinding
' handler. When the repeater binds, each handler casts its sender, finds the RepeaterItem that
' contains it, and writes one column value as a current-culture string. Several columns go to both
' a visible text box and a hidden input. Disabled text boxes render as disabled inputs, which
' browsers do not submit, so the hidden twin is the copy that posts back. Two literal controls
' emit the tags around the tax cells, with a style chosen from the page-level hidTaxenabled field.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Class ip_dischargebilling_aspx
    Inherits IP_DischargeBilling

    ''' <summary>
    ''' Writes the RT_CODE column into a hidden field. The sender is the control this handler was
    ''' attached to. The cast to RepeaterItem holds only while that control's nearest binding
    ''' container is a repeater item; otherwise CType throws InvalidCastException during DataBind.
    ''' </summary>
    Public Sub __DataBinding__control154(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' DataItem is typed Object, so the column lookup is late bound and resolved against the
        ' row object at run time, and a misspelled column name fails only then. Convert.ToString
        ' turns Nothing or DBNull into an empty string, so a null column renders no value instead
        ' of throwing.
        target.Value = System.Convert.ToString(Container.DataItem("RT_CODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' The attribute makes the debugger step over this builder by default. Every builder below
    ''' carries it for the same reason.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputHidden()
        ' Setting TemplateControl ties the control to this page, so template-relative resolution
        ' such as URL paths uses the page.
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "hidden")
        ' The ID only has to be unique inside its RepeaterItem, which is a naming container. Each
        ' row renders this ID with a row-specific client prefix, so server code must look the
        ' field up per item, for example with FindControl on the RepeaterItem.
        __output.ID = "hfRcCode"
        ' The value is not set here. It is filled only when DataBind reaches this control and
        ' raises DataBinding, because the row data exists only then.
        AddHandler __output.DataBinding, AddressOf __DataBinding__control155

        Return __output
    End Function

    Public Sub __DataBinding__control155(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' Same pattern as RT_CODE, reading the RC_CODE column for this row.
        target.Value = System.Convert.ToString(Container.DataItem("RC_CODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputHidden()
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "hidden")
        __output.ID = "hfdetlRmslno"
        AddHandler __output.DataBinding, AddressOf __DataBinding__control156

        Return __output
    End Function

    Public Sub __DataBinding__control156(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' Carries the row's RM_SLNO column into the form so the row can be identified on postback.
        target.Value = System.Convert.ToString(Container.DataItem("RM_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputHidden()
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "hidden")
        __output.ID = "hfOccup"
        AddHandler __output.DataBinding, AddressOf __DataBinding__control157

        Return __output
    End Function

    Public Sub __DataBinding__control157(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' Carries RMC_OCCUPBY for the row.
        target.Value = System.Convert.ToString(Container.DataItem("RMC_OCCUPBY"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As System.Web.UI.HtmlControls.HtmlInputText
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputText()
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "text")
        __output.ID = "txtRate"
        ' A MaxLength of 14 caps what the browser lets the user type. It is not checked on the
        ' server here.
        __output.MaxLength = 14
        ' The handler returns whatever NumbersOnly returns. A false return from onkeypress cancels
        ' the keystroke, so the filtering depends on that client function being on the page.
        __output.Attributes.Add("onkeypress", "return NumbersOnly(event);")
        __output.Attributes.Add("style", "width: 91%; text-align: right;")
        AddHandler __output.DataBinding, AddressOf __DataBinding__control158

        Return __output
    End Function

    Public Sub __DataBinding__control158(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputText
        target = CType(sender, HtmlInputText)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' txtRate is the one rate field the user can edit. It starts with RentAmt as a
        ' culture-formatted string.
        target.Value = System.Convert.ToString(Container.DataItem("RentAmt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputHidden()
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "hidden")
        __output.ID = "hidRate"
        AddHandler __output.DataBinding, AddressOf __DataBinding__control159

        Return __output
    End Function

    Public Sub __DataBinding__control159(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' hidRate is bound from the same RentAmt column. After binding, both fields hold identical
        ' text.
        target.Value = System.Convert.ToString(Container.DataItem("RentAmt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As System.Web.UI.WebControls.TextBox
        Dim __output As New System.Web.UI.WebControls.TextBox()
        __output.TemplateControl = Me
        ' ApplyStyleSheetSkin applies the page's style sheet theme skin first. The properties set
        ' after it then override the skin, so this call must stay ahead of them.
        __output.ApplyStyleSheetSkin(Page)
        __output.ID = "lblDays"
        __output.Attributes.Add("Style", "width: 91%; text-align: right;")
        ' A disabled TextBox renders the disabled attribute. The browser does not post it, so the
        ' value shown here comes back only through its hidden twin hidDays.
        __output.Enabled = False
        AddHandler __output.DataBinding, AddressOf __DataBinding__control160

        Return __output
    End Function

    Public Sub __DataBinding__control160(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As TextBox
        target = CType(sender, TextBox)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' Web TextBox controls take the value through Text, while the Html input controls above
        ' use Value.
        target.Text = System.Convert.ToString(Container.DataItem("Days"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputHidden()
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "hidden")
        __output.ID = "hidDays"
        AddHandler __output.DataBinding, AddressOf __DataBinding__control161

        Return __output
    End Function

    Public Sub __DataBinding__control161(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' The postable copy of Days for the disabled lblDays box.
        target.Value = System.Convert.ToString(Container.DataItem("Days"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As System.Web.UI.WebControls.TextBox
        Dim __output As New System.Web.UI.WebControls.TextBox()
        __output.TemplateControl = Me
        __output.ApplyStyleSheetSkin(Page)
        __output.ID = "lblGross"
        __output.Attributes.Add("Style", "width: 91%; text-align: right;")
        ' lblGross is disabled and has no hidden twin in this template. Its bound text is display
        ' only.
        __output.Enabled = False
        AddHandler __output.DataBinding, AddressOf __DataBinding__control162

        Return __output
    End Function

    Public Sub __DataBinding__control162(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As TextBox
        target = CType(sender, TextBox)
        Container = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("Grossamnt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As System.Web.UI.WebControls.TextBox
        Dim __output As New System.Web.UI.WebControls.TextBox()
        __output.TemplateControl = Me
        __output.ApplyStyleSheetSkin(Page)
        __output.ID = "txtDiscountPerc"
        __output.Attributes.Add("Style", "width: 91%; text-align: right;")
        ' Unlike the other text boxes, the discount boxes are left enabled, so the user can change
        ' them and the browser posts them.
        AddHandler __output.DataBinding, AddressOf __DataBinding__control163

        Return __output
    End Function

    Public Sub __DataBinding__control163(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As TextBox
        target = CType(sender, TextBox)
        Container = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("DiscountPerc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputHidden()
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "hidden")
        __output.ID = "hfDiscountPerc"
        AddHandler __output.DataBinding, AddressOf __DataBinding__control164

        Return __output
    End Function

    Public Sub __DataBinding__control164(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' hfDiscountPerc receives the same DiscountPerc value as the editable box, so after
        ' binding the two start equal.
        target.Value = System.Convert.ToString(Container.DataItem("DiscountPerc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As System.Web.UI.WebControls.TextBox
        Dim __output As New System.Web.UI.WebControls.TextBox()
        __output.TemplateControl = Me
        __output.ApplyStyleSheetSkin(Page)
        __output.ID = "txtDiscount"
        __output.Attributes.Add("Style", "width: 91%; text-align: right;")
        AddHandler __output.DataBinding, AddressOf __DataBinding__control165

        Return __output
    End Function

    Public Sub __DataBinding__control165(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As TextBox
        target = CType(sender, TextBox)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' The column name here is lowercase discount, and the hidden twin below reads the same
        ' name.
        target.Text = System.Convert.ToString(Container.DataItem("discount"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputHidden()
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "hidden")
        __output.ID = "hfDiscount"
        AddHandler __output.DataBinding, AddressOf __DataBinding__control166

        Return __output
    End Function

    Public Sub __DataBinding__control166(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("discount"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As System.Web.UI.WebControls.TextBox
        Dim __output As New System.Web.UI.WebControls.TextBox()
        __output.TemplateControl = Me
        __output.ApplyStyleSheetSkin(Page)
        __output.ID = "lblNet"
        __output.Attributes.Add("Style", "width: 91%; text-align: right;")
        __output.Enabled = False
        AddHandler __output.DataBinding, AddressOf __DataBinding__control167

        Return __output
    End Function

    Public Sub __DataBinding__control167(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As TextBox
        target = CType(sender, TextBox)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' lblNet shows netamnt and is disabled, so it is for display only.
        target.Text = System.Convert.ToString(Container.DataItem("netamnt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168() As System.Web.UI.WebControls.TextBox
        Dim __output As New System.Web.UI.WebControls.TextBox()
        __output.TemplateControl = Me
        __output.ApplyStyleSheetSkin(Page)
        __output.ID = "txtCoperc"
        __output.Attributes.Add("Style", "width: 91%; text-align: right;")
        __output.Enabled = False
        AddHandler __output.DataBinding, AddressOf __DataBinding__control168

        Return __output
    End Function

    Public Sub __DataBinding__control168(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As TextBox
        target = CType(sender, TextBox)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' CoPerc is shown disabled here and also copied to hidCoperc below so it posts back.
        target.Text = System.Convert.ToString(Container.DataItem("CoPerc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputHidden()
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "hidden")
        __output.ID = "hidCoperc"
        AddHandler __output.DataBinding, AddressOf __DataBinding__control169

        Return __output
    End Function

    Public Sub __DataBinding__control169(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        target.Value = System.Convert.ToString(Container.DataItem("CoPerc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As System.Web.UI.WebControls.TextBox
        Dim __output As New System.Web.UI.WebControls.TextBox()
        __output.TemplateControl = Me
        __output.ApplyStyleSheetSkin(Page)
        __output.ID = "lblCopercAmt"
        __output.Attributes.Add("Style", "width: 91%; text-align: right;")
        __output.Enabled = False
        AddHandler __output.DataBinding, AddressOf __DataBinding__control170

        Return __output
    End Function

    Public Sub __DataBinding__control170(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As TextBox
        target = CType(sender, TextBox)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' CopercAmt is display only, with no hidden copy.
        target.Text = System.Convert.ToString(Container.DataItem("CopercAmt"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As System.Web.UI.DataBoundLiteralControl
        ' The arguments give two static strings and one bound string. The output is static 0, then
        ' bound 0, then static 1, so the row renders the closing td, then an opening td whose
        ' style attribute holds the bound text.
        Dim __output As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __output.TemplateControl = Me
        __output.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style='")
        __output.SetStaticString(1, "'>" & vbCrLf & "                                            ")
        AddHandler __output.DataBinding, AddressOf __DataBind__control171

        Return __output
    End Function

    Public Sub __DataBind__control171(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' The style is decided when the row binds, so hidTaxenabled must already hold its value
        ' before the repeater's DataBind runs. For example, "N" gives the cell style Display:none
        ' and hides the tax percent cell on every row; any other value gives a 10% wide,
        ' right-aligned cell. IIf returns Object, which is why the result passes through
        ' Convert.ToString.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As System.Web.UI.WebControls.TextBox
        Dim __output As New System.Web.UI.WebControls.TextBox()
        __output.TemplateControl = Me
        __output.ApplyStyleSheetSkin(Page)
        ' txtTaxper sits inside the cell whose style the literal above decides, so it is hidden
        ' along with that cell.
        __output.ID = "txtTaxper"
        __output.Attributes.Add("Style", "width: 91%; text-align: right;")
        __output.Enabled = False
        AddHandler __output.DataBinding, AddressOf __DataBinding__control172

        Return __output
    End Function

    Public Sub __DataBinding__control172(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As TextBox
        target = CType(sender, TextBox)
        Container = CType(target.BindingContainer, RepeaterItem)
        target.Text = System.Convert.ToString(Container.DataItem("Taxper"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __output As New System.Web.UI.HtmlControls.HtmlInputHidden()
        __output.TemplateControl = Me
        __output.Attributes.Add("type", "hidden")
        __output.ID = "hidTaxcode"
        AddHandler __output.DataBinding, AddressOf __DataBinding__control173

        Return __output
    End Function

    Public Sub __DataBinding__control173(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As RepeaterItem
        Dim target As HtmlInputHidden
        target = CType(sender, HtmlInputHidden)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' hidTaxcode posts the row's Taxcode alongside the disabled tax percent box.
        target.Value = System.Convert.ToString(Container.DataItem("Taxcode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As System.Web.UI.DataBoundLiteralControl
        Dim __output As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __output.TemplateControl = Me
        __output.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style='")
        __output.SetStaticString(1, "'>" & vbCrLf & "                                            ")
        AddHandler __output.DataBinding, AddressOf __DataBind__control174

        Return __output
    End Function

    Public Sub __DataBind__control174(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, RepeaterItem)
        ' Same rule as the first tax literal, so the tax amount cell is hidden or shown together
        ' with the tax percent cell.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "width: 10%; text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As System.Web.UI.WebControls.TextBox
        Dim __output As New System.Web.UI.WebControls.TextBox()
        __output.TemplateControl = Me
        __output.ApplyStyleSheetSkin(Page)
        ' txtTaxAmt is disabled and sits in the second tax cell, so it is display only.
        __output.ID = "txtTaxAmt"
        __output.Attributes.Add("Style", "width: 91%; text-align: right;")
        __output.Enabled = False
        AddHandler __output.DataBinding, AddressOf __DataBinding__control175

        Return __output
    End Function

End Class
End Namespace
