Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP

    Partial Public Class ip_dischargebilling_aspx
        Inherits Global.IP_DischargeBilling

        Private Shared __initialized As Boolean

        Private Shared __stringResource As Object

        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' Each instance sets its own virtual path. The shared setup runs only while __initialized
        ''' is False, so once one instance has finished it, later instances skip it. The flag is set
        ''' last, after both shared fields have been assigned.
        ''' </summary>
        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/IP/DischargeBilling.aspx"
            If Not __initialized Then
                ' The resource read here is what every WriteUTF8ResourceString call in
                ' __Render__control2 slices by offset and length. The offsets there only make
                ' sense against this one resource.
                __stringResource = Me.ReadStringResource()
                ' New String(1) gives an upper bound of 1 and therefore two slots: one for the
                ' markup file and one for its code-behind file.
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/IP/DischargeBilling.aspx"
                dependencies(1) = "~/IP/DischargeBilling.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        ''' <summary>
        ''' Returning False turns off name-based event wiring. Handlers in the base class, such as a
        ''' Page_Load method, run only if they are attached explicitly, for example with a Handles
        ''' clause.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Builds the title element with a single literal child holding the page caption. Its
        ''' position as the first child of the head makes it Controls(0) during rendering.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlTitle
            Dim __ctrl As New HtmlTitle()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("IP Discharge Bill"))
            Return __ctrl
        End Function

        ''' <summary>
        ''' The viewport meta fixes initial and maximum scale at 1.0 and sets user-scalable to 0,
        ''' which turns off pinch zoom on mobile browsers.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlMeta
            Dim __ctrl As New HtmlMeta()
            __ctrl.Content = "width=device-width, initial-scale=1.0, maximum-scale=1.0, user-scalable=0"
            __ctrl.Name = "viewport"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The rel and type values are set as plain attributes through IAttributeAccessor rather
        ''' than typed properties. They are emitted exactly as given, alongside the Href.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Dim __ctrl As New HtmlLink()
            ' The href is relative to the page's folder ~/IP/, so "../css/EMRStyle.css" points at
            ' the css folder one level up, beside IP.
            __ctrl.Href = "../css/EMRStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlLink
            Dim __ctrl As New HtmlLink()
            __ctrl.Href = "../css/EMRPatientRecord.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        ''' <summary>
        ''' This builder becomes the third child link of the head, Controls(4). Unlike the first two
        ''' links, it is rendered after the first static chunk in __Render__control2, not before it.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlLink
            Dim __ctrl As New HtmlLink()
            __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        ''' <summary>
        ''' This last link becomes Controls(5) in the head. It is rendered between the second and
        ''' third static chunks.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As HtmlLink
            Dim __ctrl As New HtmlLink()
            __ctrl.Href = "../CSS/jquery-DT-pagination.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        ''' <summary>
        ''' Children are added in a fixed order: title, meta, then the four links. That order gives
        ''' them Controls indexes 0 through 5, which __Render__control2 addresses by number.
        ''' Reordering or inserting a child here shifts those indexes and renders the wrong control
        ''' at each spot.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlHead
            Dim __ctrl As New HtmlHead("head")
            Dim __title As HtmlTitle = Me.__BuildControl__control3()
            Dim __meta As HtmlMeta
            Dim __link1, __link2, __link3, __link4 As HtmlLink
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__title)
            __meta = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__meta)
            __link1 = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__link1)
            __link2 = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(__link2)
            __link3 = Me.__BuildControl__control7()
            __parser.AddParsedSubObject(__link3)
            __link4 = Me.__BuildControl__control8()
            __parser.AddParsedSubObject(__link4)
            ' The custom render delegate replaces default child rendering. Head output can then
            ' interleave the six children with static text and script from the string resource,
            ' and with values known only at request time.
            __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control2))
            Return __ctrl
        End Function

        ''' <summary>
        ''' Writes the head by alternating resource chunks, child controls and runtime values. Each
        ''' chunk starts exactly where the previous one ended: 0+349=349, 349+277=626, 626+500=1126.
        ''' Resizing or removing one chunk therefore means shifting every later offset. The final
        ''' chunk runs from 234233 for 9964 bytes, ending at 244197. The True argument tells the
        ''' method to take the bytes from the string resource.
        ''' </summary>
        Private Sub __Render__control2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
            ' Indexes 0 to 3 are the title, the viewport meta and the first two stylesheet links.
            ' They are rendered back to back with no static text between them.
            parameterContainer.Controls(0).RenderControl(__w)
            parameterContainer.Controls(1).RenderControl(__w)
            parameterContainer.Controls(2).RenderControl(__w)
            parameterContainer.Controls(3).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            ' Controls(4) is the third stylesheet link. It is rendered only after the first
            ' 349-byte chunk.
            parameterContainer.Controls(4).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 349, 277, True)
            parameterContainer.Controls(5).RenderControl(__w)
            Me.WriteUTF8ResourceString(__w, 626, 500, True)
            ' Request values pass through JavaScriptStringEncode, which escapes quotes,
            ' backslashes and control characters for use inside a script string literal. A key
            ' absent from the request gives Nothing, and the encoder returns an empty string for
            ' that.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 1126, 5459, True)
            ' ClientID is written instead of the server ID because the rendered id can carry
            ' naming-container prefixes. The client script selects the control by the id it
            ' actually has in the page.
            __w.Write(lblbtsts.ClientID)
            Me.WriteUTF8ResourceString(__w, 6585, 491, True)
            ' The same lblbtsts ClientID is written into seven separate spots. Each one is
            ' followed by a different resource chunk, so each is a separate reference from script
            ' to the same label.
            __w.Write(lblbtsts.ClientID)
            Me.WriteUTF8ResourceString(__w, 7076, 479, True)
            __w.Write(lblbtsts.ClientID)
            Me.WriteUTF8ResourceString(__w, 7555, 488, True)
            __w.Write(lblbtsts.ClientID)
            Me.WriteUTF8ResourceString(__w, 8043, 518, True)
            __w.Write(lblbtsts.ClientID)
            Me.WriteUTF8ResourceString(__w, 8561, 436, True)
            __w.Write(lblbtsts.ClientID)
            Me.WriteUTF8ResourceString(__w, 8997, 316, True)
            __w.Write(lblbtsts.ClientID)
            Me.WriteUTF8ResourceString(__w, 9313, 327, True)
            __w.Write(Btnew.ClientID)
            Me.WriteUTF8ResourceString(__w, 9640, 1035, True)
            __w.Write(btnSearchClear.ClientID)
            ' This inline literal closes a jQuery click trigger on the btnSearchClear id just
            ' written. It then opens a new selector that the srchbtnservr id completes, so the two
            ' ids are placed in one script sequence.
            __w.Write("').trigger(""click"");" & vbCrLf & "                    $('#")
            __w.Write(srchbtnservr.ClientID)
            Me.WriteUTF8ResourceString(__w, 10675, 893, True)
            __w.Write(btnModifiedBills.ClientID)
            Me.WriteUTF8ResourceString(__w, 11568, 2055, True)
            __w.Write(srchbtnservr.ClientID)
            Me.WriteUTF8ResourceString(__w, 13623, 1593, True)
            __w.Write(srchloadbtnserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 15216, 1697, True)
            __w.Write(srchloadbtnserver.ClientID)
            ' This chunk is 22758 bytes, starting at 16913. The next offset, 39671, is their sum,
            ' which is the rule every chunk here follows.
            Me.WriteUTF8ResourceString(__w, 16913, 22758, True)
            __w.Write(BtnTempsave.ClientID)
            Me.WriteUTF8ResourceString(__w, 39671, 6565, True)
            ' txtptIDserver's ClientID is inserted at many points in the script. Each insertion
            ' lets a separate block reach the same server text box by its rendered id.
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 46236, 3715, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 49951, 5318, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 55269, 1196, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 56465, 1769, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 58234, 1355, True)
            ' These lines build a query string in client script from four request values. Each
            ' value is encoded and wrapped in single-quote literals. FullDiscount is read on the
            ' client at run time from #hidFullDiscount with val(), so only it reflects changes
            ' made in the browser.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("SchemeNameDisplay")))
            __w.Write("' + ""&ServiceOnly="" + '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("ServiceOnly")))
            __w.Write("' + ""&FullDiscount="" + $('#hidFullDiscount').val() + ""&HideCategory="" + '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("HideCategory")))
            __w.Write("' + ""&HideCancel="" + '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("HideCancel")))
            Me.WriteUTF8ResourceString(__w, 59589, 944, True)
            ' This repeats the same four-value query-string sequence for a second script spot.
            ' Both copies must be kept in step if a parameter is added or renamed.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("SchemeNameDisplay")))
            __w.Write("' + ""&ServiceOnly="" + '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("ServiceOnly")))
            __w.Write("' + ""&FullDiscount="" + $('#hidFullDiscount').val() + ""&HideCategory="" + '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("HideCategory")))
            __w.Write("' + ""&HideCancel="" + '")
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("HideCancel")))
            Me.WriteUTF8ResourceString(__w, 60533, 2037, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 62570, 5595, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 68165, 479, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 68644, 1291, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 69935, 387, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 70322, 4110, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 74432, 1722, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 76154, 3596, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 79750, 1434, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 81184, 4047, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 85231, 1809, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 87040, 3668, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 90708, 1509, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 92217, 21022, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 113239, 1027, True)
            ' DirectEdit and GenericDisp are each written encoded at several places. Every
            ' occurrence reads the request again rather than reusing a stored value.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 114266, 1255, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("GenericDisp")))
            Me.WriteUTF8ResourceString(__w, 115521, 970, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 116491, 1584, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("GenericDisp")))
            Me.WriteUTF8ResourceString(__w, 118075, 2712, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("GenericDisp")))
            Me.WriteUTF8ResourceString(__w, 120787, 2255, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 123042, 667, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("GenericDisp")))
            Me.WriteUTF8ResourceString(__w, 123709, 461, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 124170, 1263, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 125433, 695, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("GenericDisp")))
            Me.WriteUTF8ResourceString(__w, 126128, 425, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 126553, 1604, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 128157, 1000, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 129157, 4042, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 133199, 922, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 134121, 8013, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 142134, 7684, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 149818, 1038, True)
            ' Unlike the Request values above, the session value is written through Write(Object)
            ' without JavaScriptStringEncode. Its string form goes into the output as it stands.
            __w.Write(Session("HoCode"))
            Me.WriteUTF8ResourceString(__w, 150856, 973, True)
            __w.Write(Session("HoCode"))
            Me.WriteUTF8ResourceString(__w, 151829, 6274, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 158103, 13805, True)
            __w.Write(srchbtnservr.ClientID)
            Me.WriteUTF8ResourceString(__w, 171908, 296, True)
            __w.Write(lblbtsts.ClientID)
            Me.WriteUTF8ResourceString(__w, 172204, 10196, True)
            __w.Write(btnTaxSetting.ClientID)
            Me.WriteUTF8ResourceString(__w, 182400, 1242, True)
            __w.Write(ddlSearchType.ClientID)
            Me.WriteUTF8ResourceString(__w, 183642, 6861, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 190503, 397, True)
            ' ShowBillQty is read from the request and encoded the same way as the other request
            ' flags. It appears only once in the output.
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("ShowBillQty")))
            Me.WriteUTF8ResourceString(__w, 190900, 12380, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 203280, 900, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 204180, 908, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 205088, 466, True)
            __w.Write(HttpUtility.JavaScriptStringEncode(Request("DirectEdit")))
            Me.WriteUTF8ResourceString(__w, 205554, 4946, True)
            ' BtnTempsave's ClientID is written at three separate points. Each one lets a
            ' different script block find the same button.
            __w.Write(BtnTempsave.ClientID)
            Me.WriteUTF8ResourceString(__w, 210500, 5141, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 215641, 2935, True)
            __w.Write(BtnTempsave.ClientID)
            Me.WriteUTF8ResourceString(__w, 218576, 1341, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 219917, 659, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 220576, 3127, True)
            __w.Write(BtnTempsave.ClientID)
            Me.WriteUTF8ResourceString(__w, 223703, 4245, True)
            __w.Write(Session("HoCode"))
            Me.WriteUTF8ResourceString(__w, 227948, 569, True)
            __w.Write(txtptIDserver.ClientID)
            Me.WriteUTF8ResourceString(__w, 228517, 3707, True)
            __w.Write(btnModifiedBills.ClientID)
            Me.WriteUTF8ResourceString(__w, 232224, 2009, True)
            __w.Write(btnPharmDiscount.ClientID)
            ' Together with the next literals, this builds branches on the client variable sFrom.
            ' After the btnPharmDiscount trigger, "B" clicks btnBillDiscount. "R" clicks
            ' btnRoomDiscount and then the first cell of #SearchDetails. "S" opens a selector that
            ' the btnSurgeryDiscount id and the final chunk complete.
            __w.Write("').trigger(""click"");" & vbCrLf & "                            }" & vbCrLf & "                            if (sFrom == ""B"") {" & vbCrLf & "                                $('#")
            __w.Write(btnBillDiscount.ClientID)
            __w.Write("').trigger(""click"");" & vbCrLf & "                            }" & vbCrLf & "                            if (sFrom == ""R"") {" & vbCrLf & "                                $('#")
            __w.Write(btnRoomDiscount.ClientID)
            __w.Write("').trigger(""click"");" & vbCrLf & "                                $(""#SearchDetails tr td:first"").click();" & vbCrLf & "                            }" & vbCrLf & "                            if (sFrom == ""S"") {" & vbCrLf & "                                $('#")
            __w.Write(btnSurgeryDiscount.ClientID)
            ' The last chunk follows the btnSurgeryDiscount id and finishes the head content. No
            ' child control or runtime value is written after it.
            Me.WriteUTF8ResourceString(__w, 234233, 9964, True)
        End Sub

        ''' <summary>
        ''' Each hidden-field builder stores the new control in the matching page field before
        ''' returning, so code-behind can read and set its Value. The type attribute and ID are set
        ''' on the same control the field refers to.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhiddecimalcount() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hiddecimalcount = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hiddecimalcount"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidAllowMultiCredit() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidAllowMultiCredit = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidAllowMultiCredit"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidUnsettled() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidUnsettled = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidUnsettled"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidAlladvance() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidAlladvance = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidAlladvance"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Here the ID is assigned before the type attribute, the reverse of the builders above. ID
        ''' is a property and type is an attribute entry, so the order does not change the result.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidPayroll() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidPayroll = __ctrl
            __ctrl.ID = "hidPayroll"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidStaffCust() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidStaffCust = __ctrl
            __ctrl.ID = "hidStaffCust"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidStaffCucode() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidStaffCucode = __ctrl
            __ctrl.ID = "hidStaffCucode"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        ''' <summary>
        ''' hdnRoundFigure and hdnCreidtRoundFigure are built the same way as the other hidden
        ''' fields, each bound to its own page field under the exact ID given.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnRoundFigure() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hdnRoundFigure = __ctrl
            __ctrl.ID = "hdnRoundFigure"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnCreidtRoundFigure() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hdnCreidtRoundFigure = __ctrl
            __ctrl.ID = "hdnCreidtRoundFigure"
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidTaxwithslab() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidTaxwithslab = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidTaxwithslab"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidSplitDisbill() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidSplitDisbill = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidSplitDisbill"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidBlockEditAfterDayClose() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidBlockEditAfterDayClose = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidBlockEditAfterDayClose"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnDigitalBill() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hdnDigitalBill = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnDigitalBill"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnExcelPrint() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hdnExcelPrint = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hdnExcelPrint"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidModified() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidModified = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidModified"
            Return __ctrl
        End Function

        ''' <summary>
        ''' The ScriptManager is stored in ScriptManager1 so code-behind can reach it. An
        ''' UpdateProgress such as divLoadMessage relies on a ScriptManager being on the page.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlScriptManager1() As ScriptManager
            Dim __ctrl As New ScriptManager()
            ScriptManager1 = __ctrl
            __ctrl.ID = "ScriptManager1"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the progress template's container with one static div showing a processing
        ''' message. It runs each time the template is instantiated into a container.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As Control)
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""divLoadStatus"">" & vbCrLf & "                    Processing.. Please Wait..." & vbCrLf & "                </div>" & vbCrLf & "            "))
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControldivLoadMessage() As UpdateProgress
            Dim __ctrl As New UpdateProgress()
            divLoadMessage = __ctrl
            ' The ProgressTemplate wraps __BuildControl__control9 in a CompiledTemplateBuilder.
            ' The message markup is created only when the UpdateProgress instantiates its
            ' template, not when this builder runs.
            __ctrl.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control9))
            __ctrl.ID = "divLoadMessage"
            Return __ctrl
        End Function

        ''' <summary>
        ''' This and the following hidden-field builders also set TemplateControl to this page,
        ''' which the earlier hidden fields do not. This ties each control to the page as its
        ''' template control.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidCheck() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidCheck = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidCheck"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidEntryFrom() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidEntryFrom = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidEntryFrom"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidRccodeChged() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidRccodeChged = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidRccodeChged"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidNoninsured() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidNoninsured = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidNoninsured"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidCopay() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidCopay = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidCopay"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlhidAdvance() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidAdvance = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidAdvance"
            Return __ctrl
        End Function

        ''' <summary>
        ''' hidSchemediv is the only hidden field here given a starting Value, the text "hidden". It
        ''' carries that text on first render, while the others start empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidSchemediv() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidSchemediv = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidSchemediv"
            __ctrl.Value = "hidden"
            Return __ctrl
        End Function

        ''' <summary>
        ''' hidmode is built the same way as the preceding hidden fields and bound to the hidmode
        ''' page field under the ID "hidmode".
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidmode() As HtmlInputHidden
            Dim __ctrl As New HtmlInputHidden()
            hidmode = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidmode"
            Return __ctrl
        End Function

    End Class
End Namespace
