''' <summary>Drives the running app (start.sh) over HTTP as one signed-in browser, and seeds its database.</summary>
Public Class App
    Public Const Address As String = "http://127.0.0.1:8080/"
    ''' <summary>
    ''' The cookie container keeps the session cookie that SignIn receives, so later requests from
    ''' this instance share one session. xUnit builds a new test-class instance for each test, so
    ''' each test gets its own client and session.
    ''' </summary>
    Private ReadOnly client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer()}) With {.BaseAddress = New Uri(Address)}

    Public Shared Function NewUserID() As String
        ' Formatting with "N" gives 32 hex digits without dashes, a new user per call, so rows
        ' seeded for one test never match another.
        Return "CORP\" & Guid.NewGuid().ToString("N")
    End Function

    ''' <summary>Signs in through the sign-in stand-in, whose fields fill the session.</summary>
    Public Sub SignIn(fields As Dictionary(Of String, String))
        ' Blocks on .Result, and EnsureSuccessStatusCode throws on any non-2xx status. HttpClient
        ' follows the redirect to Default.aspx by default.
        client.PostAsync("SignIn.axd", New FormUrlEncodedContent(fields)).Result.EnsureSuccessStatusCode()
    End Sub

    Public Function GetResponse(path As String) As HttpResponseMessage
        Return client.GetAsync(path).Result
    End Function

    Public Function GetPage(path As String) As String
        Dim response As HttpResponseMessage = GetResponse(path)
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>Posts the page's form back as __doPostBack does, with the page's own hidden fields.</summary>
    Public Function PostBack(page As String, eventTarget As String, fields As Dictionary(Of String, String)) As String
        ' Copies each hidden input, such as the view state, into the form. The pattern only
        ' matches attributes written in the order type, name, id, value, and HtmlDecode undoes the
        ' entity encoding. A hidden field overwrites a caller's field of the same name.
        For Each field As Match In Regex.Matches(page, "<input type=""hidden"" name=""([^""]+)"" id=""[^""]*"" value=""([^""]*)""")
            fields(field.Groups(1).Value) = WebUtility.HtmlDecode(field.Groups(2).Value)
        Next
        fields("__EVENTTARGET") = eventTarget
        Dim response As HttpResponseMessage = client.PostAsync("Default.aspx", New FormUrlEncodedContent(fields)).Result
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Return response.Content.ReadAsStringAsync().Result
    End Function

    ''' <summary>
    ''' Values are bound by position as p0, p1 and so on. ExecuteScalar returns the first column of
    ''' the first row, for example the NotificationID of an INSERT ... RETURNING.
    ''' </summary>
    Public Shared Function Query(sql As String, ParamArray values As Object()) As Object
        Using connection As New NpgsqlConnection("Host=127.0.0.1;Database=app;Username=app;Password=app")
            connection.Open()
            Dim command As New NpgsqlCommand(sql, connection)
            For index As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & index, values(index))
            Next
            Return command.ExecuteScalar()
        End Using
    End Function
End Class
