Imports System.Net
Imports Xunit

''' <summary>
''' These tests need no admission rows, so the class does not inherit AdmissionTest and resets no
''' settings.
''' </summary>
Public Class PageTests
    <Fact>
    Public Sub PageOpensWithItsForm()
        Dim response = GetPage()
        Dim page = Text(response)
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Assert.Matches("<title>\s*IP Discharge Bill\s*</title>", page)
        Assert.Contains("<form method=""post"" action=""DischargeBilling.aspx"" id=""form1"">", page)
        Assert.Contains("id=""txtPatientID""", page)
        Assert.Contains("id=""hiddecimalcount"" type=""hidden""", page)
        Assert.Contains("id=""txtptpay"" type=""text""", page)
        Assert.Contains("id=""hidinslno"" type=""hidden""", page)
    End Sub

    <Fact>
    Public Sub QueryFlagsAreWrittenJavaScriptEncoded()
        Dim flags = {"DirectEdit", "GenericDisp", "SchemeNameDisplay", "ServiceOnly", "HideCategory", "HideCancel", "ShowBillQty"}
        Dim page = Text(GetPage("?" & String.Join("&", flags.Select(Function(flag) flag & "=" & flag & "%27x"))))
        For Each flag In flags
            Assert.Contains(flag & "\u0027x", page)
            Assert.DoesNotContain(flag & "'x", page)
        Next
    End Sub

    <Fact>
    Public Sub PostBackKeepsWhatWasTyped()
        ' The field names hidInsSlno and hidinslno differ only in case. Each should keep its own
        ' posted value.
        Dim page = PostBack(Text(GetPage()), New Dictionary(Of String, String) From {
            {"txtPatientID", "P1001"}, {"hidInsSlno", "3"}, {"hidinslno", "7"}})
        Assert.Matches("<input name=""txtPatientID""[^>]* value=""P1001""", page)
        Assert.Matches("<input name=""hidInsSlno""[^>]* value=""3""", page)
        Assert.Matches("<input name=""hidinslno""[^>]* value=""7""", page)
    End Sub

    <Fact>
    Public Sub AsyncPostBackAnswersWithThePanelsDelta()
        ' The ScriptManager1 value names the panel and the button that triggered it. With the AJAX
        ' header, the answer should be a delta of length|type|id sections rather than a full HTML
        ' page.
        Dim delta = PostBack(Text(GetPage()), New Dictionary(Of String, String) From {
            {"ScriptManager1", "UpdatePanel1|srchbtnservr"}, {"__ASYNCPOST", "true"}, {"srchbtnservr", ""}, {"txtPatientID", "P1001"}}, async:=True)
        Assert.Matches("^\d+\|updatePanel\|UpdatePanel1\|", delta)
        Assert.DoesNotContain("<html", delta)
        Assert.Contains("value=""P1001""", delta)
    End Sub
End Class
