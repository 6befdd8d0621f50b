Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class ip_dischargebilling_aspx
    Inherits Global.IP_DischargeBilling

    ''' <summary>
    ''' Assembles the form1 subtree by appending children through
    ''' IParserAccessor.AddParsedSubObject, and the order of those calls is the order in which
    ''' markup and controls render, so each built control lands exactly between the two literal
    ''' strings around it and moving a call moves its HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim formCtrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        ' The field is assigned before any children are added, so code in the inherited page can
        ' reach form1 as soon as the tree exists.
        form1 = formCtrl
        formCtrl.ID = "form1"
        Dim scriptManagerCtrl As System.Web.UI.ScriptManager
        Dim upPrintCtrl, updatePanel6Ctrl As System.Web.UI.UpdatePanel
        Dim patientRoomRentCtrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim updatePanel2Ctrl As System.Web.UI.UpdatePanel
        Dim patientSurgeryCtrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim updatePanel3Ctrl, updatePanel4Ctrl, updatePanel8Ctrl As System.Web.UI.UpdatePanel
        Dim roomCategoryCtrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim updatePanel9Ctrl As System.Web.UI.UpdatePanel
        Dim loadMessageCtrl As System.Web.UI.UpdateProgress
        Dim updatepanelMaster1Ctrl As System.Web.UI.UpdatePanel
        Dim empDepMainCtrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim updatePanel1Ctrl, updatePanel5Ctrl, updatePanel10Ctrl As System.Web.UI.UpdatePanel
        Dim schemeCtrl As System.Web.UI.HtmlControls.HtmlTableRow
        Dim reasonCtrl As System.Web.UI.WebControls.TextBox
        Dim authorityCtrl As System.Web.UI.WebControls.DropDownList
        Dim packReasonCtrl As System.Web.UI.HtmlControls.HtmlTextArea
        ' Children go through the parser interface rather than Controls.Add, the same path the
        ' page framework uses to attach parsed markup.
        Dim parser As System.Web.UI.IParserAccessor = formCtrl
        ' The whitespace literals keep the indentation of the page source in the rendered HTML and
        ' have no effect on layout.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        scriptManagerCtrl = __BuildControlScriptManager1()
        parser.AddParsedSubObject(scriptManagerCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        loadMessageCtrl = __BuildControldivLoadMessage()
        parser.AddParsedSubObject(loadMessageCtrl)
        ' CreateResourceBasedLiteralControl takes a run of text out of the page's string resource
        ' by offset and length instead of an inline string, so it depends on the resource pointer
        ' that FrameworkInitialize sets before this tree is built.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(287326, 660, True))
        updatePanel1Ctrl = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(updatePanel1Ctrl)
        ' The leading closing div ends a container opened in the resource text just before it;
        ' each dialog container opened here is closed by the literal that follows its update
        ' panel, and display none keeps it hidden until client script shows it.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        <div title=""Find Discharge Bill"" id=""DIVSearchbill"" style=""overflow: hidden; display: none"">" & vbCrLf & "            "))
        updatePanel5Ctrl = __BuildControlUpdatePanel5()
        parser.AddParsedSubObject(updatePanel5Ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & vbCrLf & "        <div title=""Modified Discharge Bill"" id=""divModifiedBills"" style=""overflow: hidden; display: none"">" & vbCrLf & "            "))
        updatePanel10Ctrl = __BuildControlUpdatePanel10()
        parser.AddParsedSubObject(updatePanel10Ctrl)
        ' The table opened here stays open across the scheme row, a resource block, the reason
        ' box, the authority list and the package reason area, and is closed only by the literal
        ' after txtPackreason.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        <div title=""Scheme"" id=""divschemepatient"" style=""display: none"">" & vbCrLf & "            <table style=""width: 100%; margin-top: 10px; height: 50px"">" & vbCrLf & "                "))
        schemeCtrl = __BuildControlscheme()
        parser.AddParsedSubObject(schemeCtrl)
        ' A longer block of static table markup is taken from the string resource, and it sits
        ' between the scheme row and the reason text box.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(287986, 1768, True))
        reasonCtrl = __BuildControltxtreason()
        parser.AddParsedSubObject(reasonCtrl)
        ' The authority drop-down is placed inside the second cell of the row whose label cell is
        ' written here.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "                <tr>" & vbCrLf & "                    <td width=""20%"">Authority" & vbCrLf & "                    </td>" & vbCrLf & "                    <td>" & vbCrLf & "                        "))
        authorityCtrl = __BuildControlDdlAuthority()
        parser.AddParsedSubObject(authorityCtrl)
        ' Static markup from the resource comes between the authority list and the package reason
        ' text area.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(289754, 377, True))
        packReasonCtrl = __BuildControltxtPackreason()
        parser.AddParsedSubObject(packReasonCtrl)
        ' Closes the scheme table and its dialog, then opens the print preview container that
        ' upPrint fills.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    </div>" & vbCrLf & "        <div title=""Print Details"" id=""divPrintPreview"" style=""display: none"">" & vbCrLf & "            "))
        upPrintCtrl = __BuildControlupPrint()
        parser.AddParsedSubObject(upPrintCtrl)
        ' The second container shares the Print Details title but has its own id, divTopup, and
        ' holds UpdatePanel6.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div title=""Print Details"" id=""divTopup"" style=""display: none"">" & vbCrLf & "            "))
        updatePanel6Ctrl = __BuildControlUpdatePanel6()
        parser.AddParsedSubObject(updatePanel6Ctrl)
        ' The overlay div carries the ui-widget-overlay and ui-front classes and starts hidden
        ' with z-index 0, so it covers nothing until script changes its style.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "        <div class=""ui-widget-overlay ui-front"" id=""divdialogoverlay"" style=""display: none; z-index: 0;"">" & vbCrLf & "        </div>" & vbCrLf & "        "))
        ' The room rent, surgery, room category and employee department containers are built as
        ' server-side generic controls, not literal text, so the page class can read or change
        ' their attributes.
        patientRoomRentCtrl = __BuildControldivPatientRoomRent()
        parser.AddParsedSubObject(patientRoomRentCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "        <div id=""Advdialog"" title=""Advance Details"" style=""display: none"" class=""DivDialouge"">" & vbCrLf & "            "))
        updatePanel2Ctrl = __BuildControlUpdatePanel2()
        parser.AddParsedSubObject(updatePanel2Ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "        "))
        patientSurgeryCtrl = __BuildControldivPatientSurgery()
        parser.AddParsedSubObject(patientSurgeryCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "        <div id=""PBdialog"" title=""Pharmacy Bill Details"" style=""display: none"">" & vbCrLf & "            "))
        updatePanel3Ctrl = __BuildControlUpdatePanel3()
        parser.AddParsedSubObject(updatePanel3Ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "        <div id=""labdialog"" title=""Procedures Bill Details"" style=""display: none; overflow: hidden;"">" & vbCrLf & "            "))
        updatePanel4Ctrl = __BuildControlUpdatePanel4()
        parser.AddParsedSubObject(updatePanel4Ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div id=""LabRefundDialog"" title=""Lab Bill Refund Details"" style=""display: none"">" & vbCrLf & "            "))
        updatePanel8Ctrl = __BuildControlUpdatePanel8()
        parser.AddParsedSubObject(updatePanel8Ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "        "))
        roomCategoryCtrl = __BuildControldivRoomcategory()
        parser.AddParsedSubObject(roomCategoryCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "        <div id=""Allocdialog"" title=""Allocation Details"" style=""display: none"" class=""DivDialouge"">" & vbCrLf & "            "))
        updatePanel9Ctrl = __BuildControlUpdatePanel9()
        parser.AddParsedSubObject(updatePanel9Ctrl)
        ' Unlike the other dialog containers, divSearchEmployee has no display none, so it is not
        ' hidden by its own inline style.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "        <div id=""divSearchEmployee"" class=""divSearchEmployee"" title=""Employee Wise Search"" style=""overflow: hidden;"">" & vbCrLf & "            "))
        updatepanelMaster1Ctrl = __BuildControlUpdatepanelMaster1()
        parser.AddParsedSubObject(updatepanelMaster1Ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        " & vbCrLf & "        " & vbCrLf & "       " & vbCrLf & "                                "))
        empDepMainCtrl = __BuildControldivEmpDepMain()
        parser.AddParsedSubObject(empDepMainCtrl)
        ' The final resource block holds the markup that ends the form's content, and the closing
        ' form tag itself is rendered by the HtmlForm control.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(290131, 272, True))
        ' The caller attaches the returned form to the page, so nothing here adds it to the page
        ' tree.
        Return formCtrl
    End Function

    ''' <summary>
    ''' Builds the page's whole control tree in document order: doctype and html tag, head, a run of
    ''' hidden inputs, then form1, then the closing body and html tags.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As ip_dischargebilling_aspx)
        ' Culture is set before any control is created, so controls built below already see the
        ' request's culture settings.
        InitializeCulture()
        Dim headCtrl As System.Web.UI.HtmlControls.HtmlHead
        Dim creditRoundFigureCtrl, taxWithSlabCtrl, splitDisbillCtrl, blockEditCtrl, digitalBillCtrl, excelPrintCtrl, modifiedCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim formCtrl As System.Web.UI.HtmlControls.HtmlForm
        Dim decimalCountCtrl, allowMultiCreditCtrl, unsettledCtrl, allAdvanceCtrl, payrollCtrl, staffCustCtrl, staffCucodeCtrl, roundFigureCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        headCtrl = __BuildControl__control2()
        parser.AddParsedSubObject(headCtrl)
        ' The hidden inputs are rendered inside body but before form1, so they are outside the
        ' form element; a normal submit of form1 does not carry their values, although client
        ' script can read them by id.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        decimalCountCtrl = __BuildControlhiddecimalcount()
        parser.AddParsedSubObject(decimalCountCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        allowMultiCreditCtrl = __BuildControlhidAllowMultiCredit()
        parser.AddParsedSubObject(allowMultiCreditCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        unsettledCtrl = __BuildControlhidUnsettled()
        parser.AddParsedSubObject(unsettledCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        allAdvanceCtrl = __BuildControlhidAlladvance()
        parser.AddParsedSubObject(allAdvanceCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        payrollCtrl = __BuildControlhidPayroll()
        parser.AddParsedSubObject(payrollCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        staffCustCtrl = __BuildControlhidStaffCust()
        parser.AddParsedSubObject(staffCustCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        staffCucodeCtrl = __BuildControlhidStaffCucode()
        parser.AddParsedSubObject(staffCucodeCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        roundFigureCtrl = __BuildControlhdnRoundFigure()
        parser.AddParsedSubObject(roundFigureCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        creditRoundFigureCtrl = __BuildControlhdnCreidtRoundFigure()
        parser.AddParsedSubObject(creditRoundFigureCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        taxWithSlabCtrl = __BuildControlhidTaxwithslab()
        parser.AddParsedSubObject(taxWithSlabCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        splitDisbillCtrl = __BuildControlhidSplitDisbill()
        parser.AddParsedSubObject(splitDisbillCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        blockEditCtrl = __BuildControlhidBlockEditAfterDayClose()
        parser.AddParsedSubObject(blockEditCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        digitalBillCtrl = __BuildControlhdnDigitalBill()
        parser.AddParsedSubObject(digitalBillCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        excelPrintCtrl = __BuildControlhdnExcelPrint()
        parser.AddParsedSubObject(excelPrintCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        modifiedCtrl = __BuildControlhidModified()
        parser.AddParsedSubObject(modifiedCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        ' The form is built last so that its content follows every hidden input in the rendered
        ' body.
        formCtrl = __BuildControlform1()
        parser.AddParsedSubObject(formCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    ''' <summary>
    ''' The steps here have a fixed order: the base setup, then the string resource pointer, then
    ''' the tree that reads from it, then the file dependencies, then input validation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Must come before __BuildControlTree, because every CreateResourceBasedLiteralControl
        ' call reads its offsets from this resource; a literal created without it would have no
        ' source text.
        Me.SetStringResourcePointer(__stringResource, 0)
        ' The page passes itself as the root, so every child is parsed into the page instance that
        ' serves this request.
        __BuildControlTree(Me)
        ' Registers the files this page depends on, so that a change to any of them makes the
        ' framework rebuild the page type.
        AddWrappedFileDependencies(__fileDependencies)
        ' Turns on request validation, so that reading the Form, QueryString or Cookies
        ' collections later throws when a value looks like markup.
        Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a constant that the page framework uses to identify this page type across requests,
    ''' for example in view state; changing the number makes state posted by pages served earlier
    ''' stop matching.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Dim hash As Integer = -1769982469
        Return hash
    End Function

    ''' <summary>
    ''' Only forwards to the base Page pipeline, which calls FrameworkInitialize and then runs the
    ''' page lifecycle for the given context.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
