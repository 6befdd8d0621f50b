Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As Global.System.Web.UI.AsyncPostBackTrigger

        Dim ctrl As Global.System.Web.UI.AsyncPostBackTrigger

        ctrl = New Global.System.Web.UI.AsyncPostBackTrigger

        ctrl.ControlID = "btLabBottomRate"

        ctrl.EventName = "Click"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As Global.System.Web.UI.AsyncPostBackTrigger

        Dim ctrl As Global.System.Web.UI.AsyncPostBackTrigger

        ctrl = New Global.System.Web.UI.AsyncPostBackTrigger

        ctrl.ControlID = "btLabBill"

        ctrl.EventName = "Click"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Global.System.Web.UI.AsyncPostBackTrigger

        Dim ctrl As Global.System.Web.UI.AsyncPostBackTrigger

        ctrl = New Global.System.Web.UI.AsyncPostBackTrigger

        ctrl.ControlID = "srchbtnservr"

        ctrl.EventName = "click"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As Global.System.Web.UI.AsyncPostBackTrigger

        Dim ctrl As Global.System.Web.UI.AsyncPostBackTrigger

        ctrl = New Global.System.Web.UI.AsyncPostBackTrigger

        ctrl.ControlID = "srchloadbtnserver"

        ctrl.EventName = "click"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control53(ByVal __ctrl As Global.System.Web.UI.UpdatePanelTriggerCollection)

        Dim __ctrl1 As System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control54

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control55

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control56

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control57

        __ctrl.Add(__ctrl4)

    End Sub

    '''<summary>
    '''UpdatePanel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUpdatePanel1() As Global.System.Web.UI.UpdatePanel

        Dim ctrl As Global.System.Web.UI.UpdatePanel

        ctrl = New Global.System.Web.UI.UpdatePanel

        Me.UpdatePanel1 = ctrl

        ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control10)

        ctrl.ID = "UpdatePanel1"

        Me.__BuildControl__control53(ctrl.Triggers)

        Return ctrl

    End Function

    '''<summary>
    '''Srchbillno control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSrchbillno() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.Srchbillno = ctrl

        ctrl.TemplateControl = Me

        ctrl.Attributes("type") = "text"

        ctrl.Attributes("class") = "txtwrite"

        ctrl.ID = "Srchbillno"

        ctrl.Attributes("onkeypress") = "return NumbersOnly(event)"

        ctrl.MaxLength = 6

        Return ctrl

    End Function

    '''<summary>
    '''txtfrom control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtfrom() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtfrom = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "txtfrom"

        ctrl.Attributes("Style") = "width: 100px;"

        Return ctrl

    End Function

    '''<summary>
    '''txtto control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtto() As Global.System.Web.UI.WebControls.TextBox

        Dim ctrl As Global.System.Web.UI.WebControls.TextBox

        ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.txtto = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "txtto"

        ctrl.Attributes("Style") = "width: 100px;"

        Return ctrl

    End Function

    '''<summary>
    '''Srchptno control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSrchptno() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.Srchptno = ctrl

        ctrl.TemplateControl = Me

        ctrl.Attributes("type") = "text"

        ctrl.Attributes("class") = "txtwrite"

        ctrl.ID = "Srchptno"

        Return ctrl

    End Function

    '''<summary>
    '''Srchptname control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSrchptname() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.Srchptname = ctrl

        ctrl.TemplateControl = Me

        ctrl.Attributes("type") = "text"

        ctrl.Attributes("class") = "txtwrite"

        ctrl.ID = "Srchptname"

        Return ctrl

    End Function

    '''<summary>
    '''ddlBillType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlBillType() As Global.System.Web.UI.WebControls.DropDownList

        Dim ctrl As Global.System.Web.UI.WebControls.DropDownList

        ctrl = New Global.System.Web.UI.WebControls.DropDownList

        Me.ddlBillType = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "ddlBillType"

        ctrl.Attributes("Style") = "width: 99.5%"

        ctrl.Attributes("class") = "Mandatory"

        ctrl.AutoPostBack = True

        Return ctrl

    End Function

    '''<summary>
    '''cmbinsr control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlcmbinsr() As Global.System.Web.UI.HtmlControls.HtmlSelect

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlSelect

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlSelect

        Me.cmbinsr = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "cmbinsr"

        ctrl.Attributes("style") = "width: 99.5%"

        Return ctrl

    End Function

    '''<summary>
    '''cmbcust control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlcmbcust() As Global.System.Web.UI.HtmlControls.HtmlSelect

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlSelect

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlSelect

        Me.cmbcust = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "cmbcust"

        ctrl.Attributes("style") = "width: 99.5%"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "--Select--"

        ctrl.Value = "0"

        ctrl.Selected = True

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "Unsettled"

        ctrl.Value = "N"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "Paid"

        ctrl.Value = "F"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "Unpaid"

        ctrl.Value = "U"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "Partial"

        ctrl.Value = "P"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control59(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control60

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control61

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control62

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control63

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control64

        __ctrl.Add(__ctrl5)

    End Sub

    '''<summary>
    '''ddlPaidStatusType control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlddlPaidStatusType() As Global.System.Web.UI.WebControls.DropDownList

        Dim ctrl As Global.System.Web.UI.WebControls.DropDownList

        ctrl = New Global.System.Web.UI.WebControls.DropDownList

        Me.ddlPaidStatusType = ctrl

        ctrl.TemplateControl = Me

        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "ddlPaidStatusType"

        ctrl.Attributes("Style") = "width: 99.5%"

        ctrl.AutoPostBack = True

        Me.__BuildControl__control59(ctrl.Items)

        Return ctrl

    End Function

    '''<summary>
    '''divsearchbtn control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControldivsearchbtn() As Global.System.Web.UI.HtmlControls.HtmlInputButton

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton

        Me.divsearchbtn = ctrl

        ctrl.TemplateControl = Me

        ctrl.Attributes("type") = "button"

        ctrl.ID = "divsearchbtn"

        ctrl.Attributes("style") = "width: 100px; margin-top: 5px; height: 30px; float: right;"

        ctrl.Value = "Search[Alt+R]"

        ctrl.Attributes("title") = "Search Discharge Bill"

        ctrl.Attributes("accesskey") = "R"

        ctrl.Attributes("class") = "NewButton "

        Return ctrl

    End Function

    '''<summary>
    '''btnClear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated control. The type has been declared based on its declaration in the .aspx file. Do not name a control the same as the class it inherits from.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnClear() As Global.System.Web.UI.HtmlControls.HtmlInputButton

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton

        Me.btnClear = ctrl

        ctrl.TemplateControl = Me

        ctrl.Attributes("type") = "button"

        ctrl.Attributes("class") = "NewButton"

        ctrl.ID = "btnClear"

        ctrl.Attributes("accesskey") = "C"

        ctrl.Attributes("title") = "Click to clear"

        ctrl.Value = "Clear[Alt+C]"

        ctrl.Attributes("style") = "height: 30px; margin-top: 5px; margin-left: 3px;"

        Return ctrl

    End Function

    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control65(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(266026, 2082, True))

    End Sub

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & "                                <body>" & vbCrLf & "                                    <tr class=""Selectedrow"" ")

        ctrl.SetStaticString(1, ">" & vbCrLf & "                                        <td style=""width: 8%;"">" & vbCrLf & "                                            <label id=""srchdisdate"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(2, "</label>" & vbCrLf & "                                            ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control67

        Return ctrl

    End Function

    Public Sub __DataBind__control67(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, System.Convert.ToString(IIf(Container.DataItem("DMC_CANCEL").ToString() = "C", "style='color:Red;font-weight:bold;'", ""), Global.System.Globalization.CultureInfo.CurrentCulture))

        target.SetDataBoundString(1, System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "DMD_DATE", "{0:dd/MM/yyyy}"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        ctrl.Attributes("type") = "hidden"

        ctrl.ID = "srchdisdatehidden"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control68

        Return ctrl

    End Function

    Public Sub __DataBinding__control68(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "DMD_DATE", "{0:dd/MM/yyyy}"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        ctrl.Attributes("type") = "hidden"

        ctrl.ID = "rpthiddmcslno"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control69

        Return ctrl

    End Function

    Public Sub __DataBinding__control69(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Container.DataItem("DMC_SLNO"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%;"">" & vbCrLf & "                                            <label id=""srchdisno"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(1, "</label>" & vbCrLf & "                                            ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control70

        Return ctrl

    End Function

    Public Sub __DataBind__control70(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("DM_NO"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control71() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        ctrl.Attributes("type") = "hidden"

        ctrl.ID = "srchdisnohidden"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control71

        Return ctrl

    End Function

    Public Sub __DataBinding__control71(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Container.DataItem("DM_NO"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 5%;"">" & vbCrLf & "                                            <label id=""srchtype"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(1, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 7%;"">" & vbCrLf & "                                            <label id=""srchptno"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(2, "</label>" & vbCrLf & "                                            ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control72

        Return ctrl

    End Function

    Public Sub __DataBind__control72(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("DMC_CACR"), Global.System.Globalization.CultureInfo.CurrentCulture))

        target.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("PT_NO"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl.TemplateControl = Me

        ctrl.Attributes("type") = "hidden"

        ctrl.ID = "rpthidptno"

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control73

        Return ctrl

    End Function

    Public Sub __DataBinding__control73(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As System.Web.UI.WebControls.RepeaterItem

        Dim target As System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)

        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)

        target.Value = System.Convert.ToString(Container.DataItem("PT_NO"), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74() As Global.System.Web.UI.DataBoundLiteralControl

        Dim ctrl As New Global.System.Web.UI.DataBoundLiteralControl(9, 8)

        ctrl.TemplateControl = Me

        ctrl.SetStaticString(0, vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 7%;"">" & vbCrLf & "                                            <label id=""Label2"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(1, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 15%;"">" & vbCrLf & "                                            <label class=""spnPatientName"" id=""srchptname"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(2, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            <label id=""Label3"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(3, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            <label id=""Label4"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(4, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; text-align: right;"">" & vbCrLf & "                                            <label id=""Label5"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(5, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 7%; padding-left: 5px;"">" & vbCrLf & "                                            <label id=""Label6"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(6, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 7%; padding-left: 5px;"">" & vbCrLf & "                                            <label id=""Label7"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(7, "</label>" & vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""width: 10%; padding-left: 5px;"">" & vbCrLf & "                                            <label id=""srchinsr"">" & vbCrLf & "                                                ")

        ctrl.SetStaticString(8, "</label>" & vbCrLf & "                                            ")

        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control74

        Return ctrl

    End Function

End Class
End Namespace
