''' <summary>
''' Seeds rows directly into the database through App.Query for a fresh user and a second fresh
''' user, then reads the page signed in as the first. The second user's rows show that listing,
''' counting and deleting are filtered to the signed-in user. Badge pulls the text of the
''' NotificationCount span, so it reads the count the page renders. The listing test checks each
''' notification's image, text, action script and dismiss link with its ID, and a badge of 2. The
''' dismiss test posts NotificationID through the page's own form. Dismissing the first row leaves a
''' badge of 1, posting the other user's ID changes nothing, and posting 0 clears the rest, leaving
''' that user's row in place. Other tests count two of this user's three handshake requests,
''' ignoring the other user's one, and show an empty build label after a second sign-in without
''' BuildNo, because signing in clears the session.
''' </summary>
Public Class NotificationTests
    Private ReadOnly app As New App()
    Private ReadOnly userID As String = App.NewUserID()
    Private ReadOnly otherUserID As String = App.NewUserID()

    Private Function AddNotification(user As String, text As String) As Integer
        Return App.Query("INSERT INTO Notifications (UserID, NotificationType, Notification, NotificationImage) VALUES (@p0, @p1, @p2, @p3) RETURNING NotificationID",
                         user, "Type " & text, text, "/images/" & text & ".png")
    End Function

    Private Function CountNotifications(user As String) As Long
        Return App.Query("SELECT COUNT(*) FROM Notifications WHERE UserID = @p0", user)
    End Function

    Private Shared Function Badge(page As String) As String
        Return Regex.Match(page, "<span id=""NotificationCount""[^>]*>([^<]*)</span>").Groups(1).Value
    End Function

    <Fact>
    Public Sub ListsOnlyTheSignedInUsersNotificationsAndTheirCount()
        Dim first As Integer = AddNotification(userID, "first")
        AddNotification(userID, "second")
        AddNotification(otherUserID, "foreign")
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", userID}})
        Dim page As String = app.GetPage("Default.aspx")
        Assert.Contains("src=""/images/first.png""", page)
        Assert.Matches("<td class=""Notifications"" style=""width: 100%;"">\s*first\s", page)
        Assert.Contains("processNotificationAction(&quot;Type first&quot;)", page)
        Assert.Contains("onclick=""dismissNotificationClicked(" & first & "); return false;""", page)
        Assert.Contains("/images/second.png", page)
        Assert.DoesNotContain("/images/foreign.png", page)
        Assert.Equal("2", Badge(page))
    End Sub

    <Fact>
    Public Sub DismissesOneByIdThenClearsAllWithZero()
        Dim first As Integer = AddNotification(userID, "first")
        AddNotification(userID, "second")
        Dim foreign As Integer = AddNotification(otherUserID, "foreign")
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", userID}})
        Dim page As String = app.PostBack(app.GetPage("Default.aspx"), "ProcessClearNotificationsButton", New Dictionary(Of String, String) From {{"NotificationID", first}})
        Assert.DoesNotContain("/images/first.png", page)
        Assert.Contains("/images/second.png", page)
        Assert.Equal("1", Badge(page))
        page = app.PostBack(app.PostBack(page, "ProcessClearNotificationsButton", New Dictionary(Of String, String) From {{"NotificationID", foreign}}), "ProcessClearNotificationsButton", New Dictionary(Of String, String) From {{"NotificationID", "0"}})
        Assert.DoesNotContain("/images/second.png", page)
        Assert.Equal("0", Badge(page))
        Assert.Equal(0, CountNotifications(userID))
        Assert.Equal(1, CountNotifications(otherUserID))
    End Sub

    <Fact>
    Public Sub CountsTheUsersOutstandingHandshakeRequests()
        For Each request As Object() In {New Object() {userID, True}, New Object() {userID, True}, New Object() {userID, False}, New Object() {otherUserID, True}}
            App.Query("INSERT INTO HandshakeRequests (UserID, Outstanding) VALUES (@p0, @p1)", request)
        Next
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", userID}})
        Assert.Contains("var outstandingHandshakeRequests = '2';", app.GetPage("Default.aspx"))
    End Sub

    <Fact>
    Public Sub ShowsTheUserAndBuildInTheHeader()
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", userID}, {"BuildNo", "8215"}})
        Dim page As String = app.GetPage("Default.aspx")
        Assert.Contains("<span id=""UserName"" style=""padding-right: 25px;"">" & userID & "</span>", page)
        Assert.Contains("<span id=""BuildLabel"">8215</span>", page)
        app.SignIn(New Dictionary(Of String, String) From {{"UserID", otherUserID}})
        Assert.Contains("<span id=""BuildLabel""></span>", app.GetPage("Default.aspx"))
    End Sub
End Class
