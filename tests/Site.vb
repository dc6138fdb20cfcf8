Imports System.Net
Imports Npgsql

''' <summary>
''' A browser's session with the site that site.sh started (SITE_URL), and the laundry database
''' (LAUNDRY_DB) where each test makes its own rows.
''' </summary>
Public Class Site
    Public Const PagePath As String = "/Laundry/VendorIssueReturnRegister.aspx"
    Public ReadOnly Client As HttpClient
    Private _page As String

    Public Sub New(Optional followRedirects As Boolean = True)
        Client = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = followRedirects}) With {
            .BaseAddress = New Uri(Environment.GetEnvironmentVariable("SITE_URL"))}
    End Sub

    ''' <summary>Signs in through the sign-in stand-in and returns the page it sends back to.</summary>
    Public Function SignInAndOpen() As String
        Dim response = Client.PostAsync("/Login.aspx?ReturnUrl=" & Uri.EscapeDataString(PagePath),
                                        New FormUrlEncodedContent(New Dictionary(Of String, String) From {{"UserID", "nurse1"}})).Result
        _page = response.Content.ReadAsStringAsync().Result
        Return _page
    End Function

    ''' <summary>Posts the page back as its ScriptManager does, for a control in UpdatePanel1.</summary>
    Public Function PostBack(target As String, vendor As String, vendorCode As String, dateFrom As String, dateTo As String) As String
        Dim fields As New Dictionary(Of String, String) From {
            {"ScriptManger1", "UpdatePanel1|" & target}, {"__ASYNCPOST", "true"},
            {"__EVENTTARGET", target}, {"__EVENTARGUMENT", ""},
            {"__VIEWSTATE", InputValue(_page, "__VIEWSTATE")}, {"__EVENTVALIDATION", InputValue(_page, "__EVENTVALIDATION")},
            {"txtVendor", vendor}, {"hidVendorCode", vendorCode}, {"txtDateFrom", dateFrom}, {"txtToDate", dateTo}}
        Dim request As New HttpRequestMessage(HttpMethod.Post, PagePath) With {.Content = New FormUrlEncodedContent(fields)}
        request.Headers.Add("X-MicrosoftAjax", "Delta=true")
        Return Client.SendAsync(request).Result.Content.ReadAsStringAsync().Result
    End Function

    Public Shared Function InputValue(html As String, id As String) As String
        Dim input = Regex.Match(html, "<input[^>]*\sid=""" & id & """[^>]*>").Value
        Return WebUtility.HtmlDecode(Regex.Match(input, "value=""([^""]*)""").Groups(1).Value)
    End Function

    ''' <summary>The text that a reader sees between two marks of the HTML, spaces collapsed.</summary>
    Public Shared Function TextBetween(html As String, fromMark As String, toMark As String) As String
        Dim start = html.LastIndexOf("<", html.IndexOf(fromMark))
        Dim part = html.Substring(start, html.LastIndexOf("<", html.IndexOf(toMark, start)) - start)
        Return Regex.Replace(WebUtility.HtmlDecode(Regex.Replace(part, "<[^>]*>", " ")), "\s+", " ").Trim()
    End Function

    Public Shared Sub Execute(sql As String, ParamArray values() As Object)
        Using connection As New NpgsqlConnection(Environment.GetEnvironmentVariable("LAUNDRY_DB"))
            connection.Open()
            Using command As New NpgsqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("p" & i, values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Shared Function NewCode(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function
End Class
