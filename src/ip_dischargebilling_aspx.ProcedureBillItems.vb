Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    '''<summary>
    '''__DataBind__control277 method.
    '''</summary>
    Public Sub __DataBind__control277(ByVal sender As Object, ByVal e As System.EventArgs)
        ' These binding handlers all take the row from BindingContainer with CType, so each
        ' control must sit inside a RepeaterItem. Bound anywhere else, the cast throws
        ' InvalidCastException.
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' When hidTaxenabled.Value is exactly "N", the slot becomes "Display:none" and the cell is
        ' hidden; any other value, an empty one included, gives "text-align: right;". The result
        ' is the same for every row because no item data is read.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control278 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As System.Web.UI.WebControls.Label
        ' FootrCredittax gets only its ID. Unlike the three footer labels built after it, it has
        ' no inline width or bold font.
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin(Me.Page) applies the page's style sheet theme skin for Label, when
        ' one is set, before any setting made afterwards.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FootrCredittax"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control279 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FootrPatientPay"
        ' The CSS is stored under the "Style" attribute key and rendered on the label's tag. Right
        ' alignment keeps the total flush with the right-aligned cells around it.
        __ctrl.Attributes("Style") = "width: 93%; font-size: 14px; font-weight: bold; text-align: right;"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control280 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FootrCredit"
        ' Same style string as FootrPatientPay and FootrRefund, so a change to footer styling has
        ' to be made in all three builders.
        __ctrl.Attributes("Style") = "width: 93%; font-size: 14px; font-weight: bold; text-align: right;"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control281 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "FootrRefund"
        __ctrl.Attributes("Style") = "width: 93%; font-size: 14px; font-weight: bold; text-align: right;"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control268 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control268(ByVal __ctrl As System.Web.UI.Control)

        ' Fills the given container in render order. Every label is added right after the literal
        ' that opens its cell, so moving one line moves its value into another column. The first
        ' child is the data-bound literal from __BuildControl__control269.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control269

        ' AddParsedSubObject through IParserAccessor appends each child to the container's
        ' controls in call order, which is also the order they render.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl



        ' These locals hold the built labels only until they are added. No page field keeps them,
        ' so other code reaches them through the container's control tree by ID, such as
        ' "FootrCredit".
        Dim FootrCredittax1 As Global.System.Web.UI.WebControls.Label

        Dim FootrPatientPay1 As Global.System.Web.UI.WebControls.Label

        Dim FootrCredit1 As Global.System.Web.UI.WebControls.Label

        Dim FootrRefund1 As Global.System.Web.UI.WebControls.Label

        Dim __ctrl5 As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl6 As System.Web.UI.WebControls.Label

        Dim __ctrl7 As System.Web.UI.DataBoundLiteralControl



        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Label = Me.__BuildControl__control270

        __parser.AddParsedSubObject(__ctrl2)

        ' Each of these literals closes the current cell and opens a right-aligned one, so exactly
        ' one label lands in each cell between them.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf _
                            & "                                            </td>" & vbCrLf _
                            & "                                            <td style=""text-align: right;"">" & vbCrLf _
                            & "                                                "))

        Dim __ctrl3 As System.Web.UI.WebControls.Label = Me.__BuildControl__control271

        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf _
                            & "                                            </td>" & vbCrLf _
                            & "                                            <td style=""text-align: right;"">" & vbCrLf _
                            & "                                                "))

        Dim __ctrl4 As System.Web.UI.WebControls.Label = Me.__BuildControl__control272

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf _
                            & "                                            </td>" & vbCrLf _
                            & "                                            <td style=""text-align: right;"">" & vbCrLf _
                            & "                                                "))

        ' __ctrl4 is reused for the next labels. Each one is added before the variable is
        ' reassigned, so no control is dropped.
        __ctrl4 = Me.__BuildControl__control273

        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf _
                            & "                                            </td>" & vbCrLf _
                            & "                                            <td style=""text-align: right;"">" & vbCrLf _
                            & "                                                "))

        __ctrl4 = Me.__BuildControl__control274

        __parser.AddParsedSubObject(__ctrl4)

        ' Three children follow with no cell-break literal between them, so any cell markup they
        ' need comes from their own text.
        __ctrl5 = Me.__BuildControl__control275

        __parser.AddParsedSubObject(__ctrl5)

        __ctrl6 = Me.__BuildControl__control276

        __parser.AddParsedSubObject(__ctrl6)

        __ctrl7 = Me.__BuildControl__control277

        __parser.AddParsedSubObject(__ctrl7)

        ' FootrCredittax is added directly after __ctrl7 and before the next cell break, so it
        ' shares whatever cell markup __ctrl7 renders.
        FootrCredittax1 = Me.__BuildControl__control278

        __parser.AddParsedSubObject(FootrCredittax1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf _
                            & "                                            </td>" & vbCrLf _
                            & "                                            <td style=""text-align: right;"">" & vbCrLf _
                            & "                                                "))

        ' FootrPatientPay, FootrCredit and FootrRefund each get their own right-aligned cell from
        ' the literal added just before them.
        FootrPatientPay1 = Me.__BuildControl__control279

        __parser.AddParsedSubObject(FootrPatientPay1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf _
                            & "                                            </td>" & vbCrLf _
                            & "                                            <td style=""text-align: right;"">" & vbCrLf _
                            & "                                                "))

        FootrCredit1 = Me.__BuildControl__control280

        __parser.AddParsedSubObject(FootrCredit1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf _
                            & "                                            </td>" & vbCrLf _
                            & "                                            <td style=""text-align: right;"">" & vbCrLf _
                            & "                                                "))

        FootrRefund1 = Me.__BuildControl__control281

        __parser.AddParsedSubObject(FootrRefund1)

        ' The markup after the last footer label comes from the page's string resource, read by
        ' offset and length through CreateResourceBasedLiteralControl, rather than from an inline
        ' string.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(279516, 394, True))
    End Sub

    '''<summary>
    '''__BuildControl__control283 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control283() As System.Web.UI.DataBoundLiteralControl
        ' DataBoundLiteralControl(3, 2) holds three static strings and two bound slots. It renders
        ' them in turn: static 0, slot 0, static 1, slot 1, static 2.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        ' Static string 0 opens the row and its first cell and stops inside the id value after
        ' "txtForFocusLab_", so slot 0 completes the id. The input is 1px wide and borderless,
        ' with its text pushed far off-screen, so it takes almost no room while still being able
        ' to take focus.
        __ctrl.SetStaticString(0, vbCrLf _
                        & "                                <tr class='ClsLabPageRow'>" & vbCrLf _
                        & "                                    <td>" & vbCrLf _
                        & "                                    <input type=""text"" class=""OrangeviewLab"" style=""cursor: pointer; width: 1px; border: 0px none; text-indent: -9999em;"" id='txtForFocusLab_")
        ' Static string 1 closes the id quote and the input tag, so slot 1 renders as visible text
        ' in the same cell.
        __ctrl.SetStaticString(1, "' />" & vbCrLf & "                                        ")
        ' Static string 2 closes the first cell and opens a left-aligned one for the controls
        ' built after this literal.
        __ctrl.SetStaticString(2, vbCrLf _
                        & "                                    </td>" & vbCrLf _
                        & "                                    <td style=""text-align: left;"">" & vbCrLf _
                        & "                                        ")
        ' The row number appears only when DataBind runs on the repeater. Before that both slots
        ' are empty and the id ends at "txtForFocusLab_".
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control283
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control283 method.
    '''</summary>
    Public Sub __DataBind__control283(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' ItemIndex counts from 0, so the +1 numbers rows from 1. For example, the item at
        ' ItemIndex 3 renders the id txtForFocusLab_4 and shows 4 as its visible number.
        target.SetDataBoundString(0, System.Convert.ToString((Container.ItemIndex + 1), System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 1 gets the same value as slot 0, so the displayed row number and the id suffix
        ' always agree.
        target.SetDataBoundString(1, System.Convert.ToString((Container.ItemIndex + 1), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control284 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' The ID lbBmNo repeats in every item; the repeater's naming container gives each copy a
        ' distinct client id.
        __ctrl.ID = "lbBmNo"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control284
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control284 method.
    '''</summary>
    Public Sub __DataBinding__control284(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' DataItem is typed Object, so ("BM_NO") is a late-bound default-property call. It works
        ' for row objects with a string indexer, such as DataRowView, and throws if the column is
        ' absent. A database null converts to an empty string.
        target.Text = System.Convert.ToString(Container.DataItem("BM_NO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control285 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        ' As a hidden field, hdLabBmcSlno posts its value back, so the row's BMC_SLNO is available
        ' on the next request.
        __ctrl.ID = "hdLabBmcSlno"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control285
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control285 method.
    '''</summary>
    Public Sub __DataBinding__control285(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Each repeater item prefixes the field's rendered name, so every row posts its own
        ' BMC_SLNO under a distinct key.
        target.Value = System.Convert.ToString(Container.DataItem("BMC_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control286 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hdLabBillNo"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control286
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control286 method.
    '''</summary>
    Public Sub __DataBinding__control286(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Gets the same BM_NO as lbBmNo. The label only displays it, while this hidden copy is
        ' what comes back with the form, since a label's text is not posted.
        target.Value = System.Convert.ToString(Container.DataItem("BM_NO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control287 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lbBmdDate"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control287
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control287 method.
    '''</summary>
    Public Sub __DataBinding__control287(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' If BMD_DATE holds a DateTime, conversion with CurrentCulture uses that culture's default
        ' pattern, time of day included. The shown text therefore depends on the server thread's
        ' culture.
        target.Text = System.Convert.ToString(Container.DataItem("BMD_DATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control288 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lbGroAmnt"
        ' The class Amnt marks this label and the other amount labels in the row for shared style
        ' rules or scripts.
        __ctrl.Attributes("class") = "Amnt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control288
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control288 method.
    '''</summary>
    Public Sub __DataBinding__control288(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' hiddecimalcount is parsed with CDbl on every row: 3 picks three decimals and any other
        ' number picks two, so a Bmn_Groamt of 1250.5 shows as "1250.500" or "1250.50". IIf
        ' evaluates both String.Format calls before choosing one. An empty or non-numeric
        ' hiddecimalcount makes CDbl throw and halts binding.
        target.Text = System.Convert.ToString(IIf(CDbl(hiddecimalcount.Value) = 3, String.Format("{0:f3}", Container.DataItem("Bmn_Groamt")), String.Format("{0:f2}", Container.DataItem("Bmn_Groamt"))), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control289 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lbDisAmnt"
        __ctrl.Attributes("class") = "Amnt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control289
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control289 method.
    '''</summary>
    Public Sub __DataBinding__control289(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Unlike lbGroAmnt, BMN_DISAMT is shown in its own default string form and is not padded
        ' to hiddecimalcount's decimal count, so the number of decimals follows the stored value.
        target.Text = System.Convert.ToString(Container.DataItem("BMN_DISAMT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control290 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lbNetAmnt"
        __ctrl.Attributes("class") = "Amnt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control290
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control290 method.
    '''</summary>
    Public Sub __DataBinding__control290(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Same plain conversion as lbDisAmnt, applied to BMN_NETAMT.
        target.Text = System.Convert.ToString(Container.DataItem("BMN_NETAMT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control291 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lbTotCopayment"
        __ctrl.Attributes("class") = "Amnt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control291
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control291 method.
    '''</summary>
    Public Sub __DataBinding__control291(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' RPN_TOTCOPAYMENT is read by name, so a missing column throws during binding of the first
        ' row.
        target.Text = System.Convert.ToString(Container.DataItem("RPN_TOTCOPAYMENT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control292 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control292() As System.Web.UI.DataBoundLiteralControl
        ' DataBoundLiteralControl(2, 1) renders static 0, slot 0, static 1. Static 0 ends inside
        ' style=', so the bound slot becomes the style of the cell that follows.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf _
                        & "                                    </td>" & vbCrLf _
                        & "                                    <td style='")
        __ctrl.SetStaticString(1, "'>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control292
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control292 method.
    '''</summary>
    Public Sub __DataBind__control292(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Same rule as __DataBind__control277 and __DataBind__control294. All three test
        ' hidTaxenabled the same way, so the row tax cells and the footer tax cell hide or show
        ' together.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control293 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control293() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' lblTotptpaytax sits in the cell styled just before it, so it is hidden along with that
        ' cell when the tax flag is "N".
        __ctrl.ID = "lblTotptpaytax"
        __ctrl.Attributes("class") = "Amnt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control293
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control293 method.
    '''</summary>
    Public Sub __DataBinding__control293(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' TAXCH is shown in its default string form, without fixed decimals.
        target.Text = System.Convert.ToString(Container.DataItem("TAXCH"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control294 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control294() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf _
                        & "                                    </td>" & vbCrLf _
                        & "                                    <td style='")
        ' Static string 1 closes the style quote and the cell's start tag.
        __ctrl.SetStaticString(1, "'>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control294
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control294 method.
    '''</summary>
    Public Sub __DataBind__control294(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' The same hidTaxenabled rule, here applied to the cell holding lblTotcredittax.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(hidTaxenabled.Value = "N", "Display:none", "text-align: right;"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control295 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control295() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lblTotcredittax"
        __ctrl.Attributes("class") = "Amnt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control295
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control295 method.
    '''</summary>
    Public Sub __DataBinding__control295(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' TAXCR is shown in its default string form, like TAXCH in the cell before.
        target.Text = System.Convert.ToString(Container.DataItem("TAXCR"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control296 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control296() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lbPtPayable"
        __ctrl.Attributes("class") = "Amnt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control296
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control296 method.
    '''</summary>
    Public Sub __DataBinding__control296(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' RPN_PTPAYABLE is shown as stored, with no decimal formatting.
        target.Text = System.Convert.ToString(Container.DataItem("RPN_PTPAYABLE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control297 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control297() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lbCredit"
        __ctrl.Attributes("class") = "Amnt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control297
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control297 method.
    '''</summary>
    Public Sub __DataBinding__control297(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' BMN_CREDIT is shown as stored, with no decimal formatting.
        target.Text = System.Convert.ToString(Container.DataItem("BMN_CREDIT"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control298 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control298() As System.Web.UI.WebControls.Label
        Dim __ctrl As New System.Web.UI.WebControls.Label
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "lbRefund"
        __ctrl.Attributes("class") = "Amnt"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control298
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control298 method.
    '''</summary>
    Public Sub __DataBinding__control298(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' BMN_REFUND is shown as stored; a database null leaves the label empty.
        target.Text = System.Convert.ToString(Container.DataItem("BMN_REFUND"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control299 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control299() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Static string 0 closes the previous cell and opens a left-aligned cell, stopping inside
        ' its title attribute, so slot 0 becomes that cell's hover text.
        __ctrl.SetStaticString(0, vbCrLf _
                        & "                                    </td>" & vbCrLf _
                        & "                                    <td style=""text-align: left; padding-left: 5px;"" title=""")
        __ctrl.SetStaticString(1, """>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control299
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control299 method.
    '''</summary>
    Public Sub __DataBind__control299(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' OUC_DESC from the row becomes the title tooltip; a database null leaves the title empty.
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("OUC_DESC"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control300 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control300() As System.Web.UI.HtmlControls.HtmlInputHidden
        ' hidcncode is a per-row hidden field whose value is set during data binding by
        ' __DataBinding__control300.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "hidden"
        __ctrl.ID = "hidcncode"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control300
        Return __ctrl
    End Function

End Class
End Namespace
