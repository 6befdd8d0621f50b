Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

' The tests share the site's settings, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The started site, reached over HTTP (PAGE_URL, else the page on 127.0.0.1:8080).
Public Module Site
    Public ReadOnly PageUrl As String = If(Environment.GetEnvironmentVariable("PAGE_URL"), "http://127.0.0.1:8080/IP/DischargeBilling.aspx")
    Private ReadOnly Client As New HttpClient()

    Public Function GetPage(Optional query As String = "") As HttpResponseMessage
        Return Client.GetAsync(PageUrl & query).Result
    End Function

    Public Function Text(response As HttpResponseMessage) As String
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ' Posts the form of a page that was opened, with its state fields and the given fields.
    Public Function PostBack(page As String, fields As IDictionary(Of String, String), Optional async As Boolean = False) As String
        Dim form As New Dictionary(Of String, String)(fields)
        For Each name In {"__VIEWSTATE", "__VIEWSTATEGENERATOR", "__EVENTVALIDATION"}
            Dim found = Regex.Match(page, "id=""" & name & """ value=""([^""]*)""")
            If found.Success Then form(name) = found.Groups(1).Value
        Next
        Dim request As New HttpRequestMessage(HttpMethod.Post, PageUrl) With {.Content = New FormUrlEncodedContent(form)}
        If async Then request.Headers.Add("X-MicrosoftAjax", "Delta=true")
        Return Text(Client.SendAsync(request).Result)
    End Function

    ' The values of the inputs named field in the items of the repeater list, sorted.
    Public Function ItemValues(page As String, list As String, field As String) As String()
        Dim inputs = Regex.Matches(page, "<input[^>]*name=""" & list & "\$ctl\d+\$" & field & """[^>]*>")
        Return inputs.Select(Function(input) Regex.Match(input.Value, "value=""([^""]*)""").Groups(1).Value).Order().ToArray()
    End Function

    ' The texts of the labels with the given ID in the items of the repeater list, sorted.
    Public Function ItemLabels(page As String, list As String, id As String) As String()
        Dim labels = Regex.Matches(page, "<span id=""" & list & "_ctl\d+_" & id & "_\d+""[^>]*>([^<]*)</span>")
        Return labels.Select(Function(label) label.Groups(1).Value).Order().ToArray()
    End Function
End Module
