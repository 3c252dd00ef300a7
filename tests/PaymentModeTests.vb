''' <summary>
''' Exercises the payment-mode page against a site process that the shared fixture starts once for
''' the whole class. Plain HTTP tests check the rendered markup, an AJAX partial postback and
''' request validation, and a headless Chromium test checks the client-side key filtering. The
''' postback test depends on the first GET for the hidden state fields that the server needs to
''' accept the post.
''' </summary>
Public Class PaymentModeTests
    Implements IClassFixture(Of SiteFixture)

    Private ReadOnly site As SiteFixture

    Public Sub New(site As SiteFixture)
        Me.site = site
    End Sub

    ''' <summary>
    ''' Regex that reads an input's value attribute by id, and only works when value follows the id
    ''' directly; a failed match yields an empty string.
    ''' </summary>
    Private Function Field(html As String, name As String) As String
        Return Regex.Match(html, "id=""" & name & """ value=""([^""]*)""").Groups(1).Value
    End Function

    <Fact>
    Public Sub OpenPage_RendersTheFormAndEncodesTheAmount()
        Dim response = site.Client.GetAsync(site.BaseUrl & "?amt=12%275").Result
        Dim html As String = response.Content.ReadAsStringAsync().Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        For Each id In {"txtPatpay", "txtCashAmt", "txtChequeDDAmt", "txtCardAmt", "txtCardNo", "ddlBankpymt", "ddlSwipe", "hdncardno", "partpaycmbcust"}
            Assert.Contains("id=""" & id & """", html)
        Next
        Assert.Contains("<div id=""divPartialpay"" style=""display: none; padding: 20px;"">", html)
        Assert.Contains("Sys.WebForms.PageRequestManager._initialize('ScriptManager1'", html)
        Assert.Contains("var amt = '12\u00275';", html)
        Assert.Contains("var UserName = '';", html)
    End Sub

    <Fact>
    Public Sub AsyncPostBack_KeepsTheTypedCardValues()
        Dim html As String = site.Client.GetStringAsync(site.BaseUrl & "?amt=125.50").Result
        ' Mimics the ASP.NET AJAX client: ScriptManager1 carries "panel|trigger", and the view
        ' state and event validation come from the GET so that the server accepts the post.
        Dim form As New Dictionary(Of String, String) From {
            {"ScriptManager1", "UpdatePanel1|ddlBankpymt"}, {"__EVENTTARGET", "ddlBankpymt"}, {"__EVENTARGUMENT", ""},
            {"__VIEWSTATE", Field(html, "__VIEWSTATE")}, {"__EVENTVALIDATION", Field(html, "__EVENTVALIDATION")},
            {"txtCardNo", "41111111"}, {"txtCreditCardName", "JOHN DOE"}, {"__ASYNCPOST", "true"}}
        Dim request As New HttpRequestMessage(HttpMethod.Post, site.BaseUrl & "?amt=125.50") With {.Content = New FormUrlEncodedContent(form)}
        ' This header makes the server reply with a pipe-delimited delta instead of a full page.
        request.Headers.Add("X-MicrosoftAjax", "Delta=true")
        Dim delta As String = site.Client.SendAsync(request).Result.Content.ReadAsStringAsync().Result
        ' A delta entry starts as length|type|id|, so the panel must be the first entry.
        Assert.Matches("^\d+\|updatePanel\|UpdatePanel1\|", delta)
        Assert.Contains("value=""41111111"" maxlength=""30"" name=""txtCardNo""", delta)
        Assert.Contains("value=""JOHN DOE"" maxlength=""30"" name=""txtCreditCardName""", delta)
    End Sub

    <Fact>
    Public Sub MarkupInTheAmount_IsRefusedByRequestValidation()
        Dim response = site.Client.GetAsync(site.BaseUrl & "?amt=%3Cscript%3E").Result
        ' Request validation rejects the angle brackets before page code runs, which gives a 500.
        Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
        Assert.Contains("A potentially dangerous Request.QueryString value was detected", response.Content.ReadAsStringAsync().Result)
    End Sub

    <Fact>
    Public Sub CardAmountAndNumber_TakeDigitsAndThePointOnly()
        ' Uses the system chromedriver and Chromium binaries at fixed paths.
        Dim service = ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver")
        Dim options As New ChromeOptions() With {.BinaryLocation = "/usr/bin/chromium"}
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-background-networking", "--disable-component-update", "--disable-sync", "--no-first-run")
        Using driver As New ChromeDriver(service, options)
            driver.Navigate().GoToUrl(site.BaseUrl & "?amt=125.50")
            Dim cardAmount = driver.FindElement(By.Id("txtCardAmt"))
            cardAmount.Clear()
            cardAmount.SendKeys("12a.5")
            ' The letter is dropped as it is typed, leaving 12.5.
            Assert.Equal("12.5", cardAmount.GetDomProperty("value"))
            Dim cardNo = driver.FindElement(By.Id("txtCardNo"))
            cardNo.SendKeys("4111-1111")
            ' The hyphen is dropped, so only the digits remain.
            Assert.Equal("41111111", cardNo.GetDomProperty("value"))
        End Using
    End Sub
End Class
