''' <summary>
''' Tests request the register page over HTTP through Site: a request without sign-in must be
''' redirected to the sign-in page, and signed-in sessions open the page or post it back with
''' cmdClear or cmdClose to check the partial response. Each test builds its own Site, so cookies
''' and view state don't carry between tests.
''' </summary>
Public Class PageTests

    <Fact>
    Public Sub RequestWithoutSignInGoesToSignInPage()
        ' Redirects are not followed, so the 302 from CheckSession reaches the assertion instead
        ' of the sign-in form.
        Dim response = New Site(followRedirects:=False).Client.GetAsync(Site.PagePath).Result
        Assert.Equal(Net.HttpStatusCode.Found, response.StatusCode)
        ' HttpUtility.UrlEncode writes the slashes of RawUrl as lowercase %2f.
        Assert.Equal("/Login.aspx?ReturnUrl=%2fLaundry%2fVendorIssueReturnRegister.aspx", response.Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub SignedInPageOpensWithTitleAndFields()
        Dim page = New Site().SignInAndOpen()
        Assert.Contains("Uniform Issue/Return from vendor", page)
        For Each id In {"txtVendor", "hidVendorCode", "txtDateFrom", "txtToDate", "cmdClear", "cmdClose"}
            Assert.Matches("<input[^>]*id=""" & id & """", page)
        Next
    End Sub

    <Fact>
    Public Sub ClearEmptiesVendorVendorCodeAndDates()
        Dim browser As New Site()
        browser.SignInAndOpen()
        Dim delta = browser.PostBack("cmdClear", "Acme Linen", "V1", "01/03/2026", "05/03/2026")
        Assert.Contains("id=""txtVendor""", delta)
        For Each id In {"txtVendor", "hidVendorCode", "txtDateFrom", "txtToDate"}
            Assert.Equal("", Site.InputValue(delta, id))
        Next
    End Sub

    <Fact>
    Public Sub CloseAnswersWithScriptThatClosesTheParentDialog()
        Dim browser As New Site()
        browser.SignInAndOpen()
        Assert.Contains("window.parent.$('#CallingPageDiv').dialog('close');", browser.PostBack("cmdClose", "", "", "", ""))
    End Sub

End Class
