''' <summary>
''' Signs in with chosen session fields through app.SignIn, then requests a page with app.GetPage or
''' app.GetResponse and checks the returned markup. The tests cover how query values are encoded,
''' the structure of the whole page with its three script blocks parsed by node, request validation
''' of markup, and leaving the preferences script out for one account.
''' </summary>
Public Class HomePageTests
    Private ReadOnly app As New App()

    <Fact>
    Public Sub RendersTheSessionAndTheQueryStringIntoThePage()
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", "CORP\jane"}, {"BuildNo", "9"}, {"MenuPinned", "True"}})
        Dim page As String = app.GetPage("Default.aspx?ViewPassword=a%26b&HandshakeRequestID=x%27y&Other=1")
        ' a%26b decodes to a&b, which the variable receives HTML-encoded.
        Assert.Contains("var viewPasswordLink = 'a&amp;b';", page)
        Assert.Contains("var intHandshakeRequestID = 'x\u0027y';", page)
        Assert.Contains("processFrameLoadingFromClient('ViewPassword=a&b&HandshakeRequestID=x\u0027y&Other=1')", page)
        ' The backslash in the session UserID comes out as a dash.
        Assert.Contains("var UserID = 'CORP-jane';", page)
        Assert.Contains("var BuildNo = '9';", page)
        Assert.Contains("var MenuPinned = 'True';", page)
        Assert.Contains("<span class=""rtsSelected"">PASSWORDS</span><span>HOSTS</span>", page)
        Assert.DoesNotContain("ADMINISTRATION", page)
    End Sub

    <Fact>
    Public Sub ServesTheWholePageAtTheRootWithScriptThatParses()
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", "CORP\jane"}})
        Dim page As String = app.GetPage("")
        For Each id As String In {"headerTable", "RadTabStrip1", "Searchbox", "NotificationPanel", "RadMenu2", "RadMenu3", "RadMenu5", "RadMenu6", "RadMenu8", "WhatsNewButton2", "form1"}
            Assert.Contains("id=""" & id & """", page)
        Next
        Assert.Contains("placeholder=""Search Passwords or Hosts ...""", page)
        ' Singleline lets the pattern span newlines, and the lazy group keeps each block separate.
        Dim blocks As MatchCollection = Regex.Matches(page, "<script type=""text/javascript"">(.*?)</script>", RegexOptions.Singleline)
        Assert.Equal(3, blocks.Count)
        For Each block As Match In blocks
            Dim file As String = IO.Path.GetTempPath() & "HomePageTests.js"
            IO.File.WriteAllText(file, block.Groups(1).Value)
            ' node --check only parses the file, so exit code 0 means the script is valid syntax.
            Dim node As Process = Process.Start(New ProcessStartInfo("node", "--check " & file) With {.UseShellExecute = False})
            node.WaitForExit()
            Assert.Equal(0, node.ExitCode)
        Next
    End Sub

    <Fact>
    Public Sub RefusesMarkupInTheQueryString()
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", "CORP\jane"}})
        ' %3Cscript%3E decodes to <script>, which request validation rejects with a 500 response.
        Dim response As HttpResponseMessage = app.GetResponse("Default.aspx?ViewPassword=%3Cscript%3E")
        Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
        Assert.Contains("HttpRequestValidationException", response.Content.ReadAsStringAsync().Result)
    End Sub

    <Fact>
    Public Sub GivesTheEmergencyAccessAccountNoPreferencesScript()
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", "Passwordstate\EmergencyAccess"}, {"PreferencesHidden", "True"}})
        Assert.DoesNotContain("var PreferencesHidden", app.GetPage("Default.aspx"))
        ' The same PreferencesHidden field under another user shows that the account decides
        ' whether the script is written.
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", "CORP\jane"}, {"PreferencesHidden", "True"}})
        Assert.Contains("var PreferencesHidden = 'True';", app.GetPage("Default.aspx"))
    End Sub
End Class
