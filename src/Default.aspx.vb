Partial Public Class _default
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' ASP.NET assigns each of these fields the control whose ID matches its name when it builds
    ''' the page's control tree, so a field whose name matches no ID stays Nothing. WithEvents is
    ''' what lets a Handles clause, as on ProcessClearNotificationsButton, attach to a field's
    ''' events.
    ''' </summary>
    Protected WithEvents litHead As WebControls.Literal
    Protected WithEvents TrackCodeUsage1 As RadCodeBlock
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents TrackCodeUsage2 As RadCodeBlock
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents PopupWindow As RadWindowManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents PasswordstateLogo As HtmlImage
    Protected WithEvents logoTD As HtmlTableCell
    Protected WithEvents BuildLabel As WebControls.Label
    Protected WithEvents BuildDiv As HtmlGenericControl
    Protected WithEvents PassiveNodeMessage As HtmlGenericControl
    Protected WithEvents A5 As HtmlAnchor
    Protected WithEvents MaintenanceModeDiv As HtmlGenericControl
    Protected WithEvents HeaderColumn As HtmlTableCell
    Protected WithEvents Searchbox As RadSearchBox
    Protected WithEvents SpellButton As WebControls.ImageButton
    Protected WithEvents EraseButton As WebControls.ImageButton
    Protected WithEvents GlobalSearchDiv As HtmlGenericControl
    Protected WithEvents GlobalSearchTD As HtmlTableCell
    Protected WithEvents PasswordGeneratorDIV As HtmlGenericControl
    Protected WithEvents PasswordGeneratorTD As HtmlTableCell
    Protected WithEvents NotificationCount As HtmlGenericControl
    Protected WithEvents NotificationsButtonDiv As HtmlGenericControl
    Protected WithEvents NotificationsTD As HtmlTableCell
    Protected WithEvents UserName As WebControls.Label
    Protected WithEvents UserNameButtonDiv As HtmlGenericControl
    Protected WithEvents UserNameTD As HtmlTableCell
    Protected WithEvents LogoutButtonDiv As HtmlGenericControl
    Protected WithEvents GlobalToolbarID As HtmlTableCell
    Protected WithEvents headerTable As HtmlTable
    Protected WithEvents ShowHideMenuImage As WebControls.Image
    Protected WithEvents ShowHideMenuLink As HtmlAnchor
    Protected WithEvents PinnedImage As HtmlImage
    Protected WithEvents PinMenuLink As HtmlAnchor
    Protected WithEvents ExpandCollapseDiv As HtmlGenericControl
    Protected WithEvents RadTabStrip1 As RadTabStrip
    Protected WithEvents NavTitle As HtmlGenericControl
    Protected WithEvents ClearClipboardButton As WebControls.LinkButton
    Protected WithEvents ImpersUserName As WebControls.Label
    Protected WithEvents ImpersonatingUserDIV As HtmlGenericControl
    Protected WithEvents GreyHeaderBar As HtmlGenericControl
    Protected WithEvents wrapper As HtmlGenericControl
    Protected WithEvents RadMenu2 As RadMenu
    Protected WithEvents PopOutMenu_Passwords As HtmlGenericControl
    Protected WithEvents RadMenu3 As RadMenu
    Protected WithEvents PopOutMenu_Tools As HtmlGenericControl
    Protected WithEvents RadMenu5 As RadMenu
    Protected WithEvents PopOutMenu_Reports As HtmlGenericControl
    Protected WithEvents RadMenu6 As RadMenu
    Protected WithEvents PopOutMenu_Preferences As HtmlGenericControl
    Protected WithEvents RadMenu8 As RadMenu
    Protected WithEvents PopOutMenu_Help As HtmlGenericControl
    Protected WithEvents VerticalMenu As HtmlGenericControl
    Protected WithEvents shell_frame As HtmlGenericControl
    Protected WithEvents iframeDiv As HtmlGenericControl
    Protected WithEvents content As HtmlGenericControl
    Protected WithEvents RadCodeBlock2 As RadCodeBlock
    Protected WithEvents ClearAllButton As WebControls.LinkButton
    Protected WithEvents NotificationsListView As RadListView
    Protected WithEvents NotificationPanel As RadAjaxPanel
    Protected WithEvents PasswordGeneratorEnabled As WebControls.TextBox
    Protected WithEvents HostsEnabled As WebControls.TextBox
    Protected WithEvents AdministrationEnabled As WebControls.TextBox
    Protected WithEvents PasswordstateBrowserExtensionURL As WebControls.TextBox
    Protected WithEvents NotificationID As WebControls.TextBox
    Protected WithEvents hfldUniqueTabGuid As HtmlInputHidden
    Protected WithEvents ProcessClearNotificationsButton As WebControls.LinkButton
    Protected WithEvents PopUpMessage As HtmlGenericControl
    Protected WithEvents RadCodeBlock4 As RadCodeBlock
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents TrackCodeUsage3 As RadCodeBlock

    ''' <summary>
    ''' Runs on every request, postbacks included, before any button handler. Session values come
    ''' back as Object and are converted implicitly, so a key the sign-in never set, such as a
    ''' missing BuildNo, leaves its label empty.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        UserName.Text = Session("UserID")
        BuildLabel.Text = Session("BuildNo")
    End Sub

    ''' <summary>
    ''' Deletes only the signed-in user's rows. NotificationID 0 clears all of them, and any other
    ''' number clears just that row. A number that belongs to another user matches nothing and
    ''' deletes nothing. The text box is parsed with CInt, so text that is not a number throws
    ''' before any query runs.
    ''' </summary>
    Protected Sub ProcessClearNotificationsButton_Click(sender As Object, e As EventArgs) Handles ProcessClearNotificationsButton.Click
        Query("DELETE FROM Notifications WHERE UserID = @UserID AND (@NotificationID = 0 OR NotificationID = @NotificationID)", CInt(NotificationID.Text))
    End Sub

    ''' <summary>
    ''' Click handlers run after Load and before PreRender, so this binds the rows as they stand
    ''' after any dismiss in the same request. With two rows the badge reads 2, and after dismissing
    ''' one it reads 1.
    ''' </summary>
    Protected Sub Page_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        Dim notifications As DataTable = Query("SELECT NotificationID, NotificationType, Notification, NotificationImage FROM Notifications WHERE UserID = @UserID ORDER BY NotificationID")
        NotificationsListView.DataSource = notifications.DefaultView
        NotificationsListView.DataBind()
        ' Rows.Count is converted implicitly to text, so a user with no notifications sees "0"
        ' rather than an empty badge.
        NotificationCount.InnerText = notifications.Rows.Count
    End Sub

    ''' <summary>
    ''' COUNT(*) always yields exactly one row, so Rows(0)(0) exists and is 0 when nothing matches.
    ''' Only this user's rows with Outstanding true count: two true and one false for this user,
    ''' plus one for another user, gives 2. The count comes back as a 64-bit value and is narrowed
    ''' to Integer on return.
    ''' </summary>
    Protected Function QueryHandshakeRequests() As Integer
        Return Query("SELECT COUNT(*) FROM HandshakeRequests WHERE UserID = @UserID AND Outstanding").Rows(0)(0)
    End Function

    ''' <summary>
    ''' Opens a fresh connection per call, and Using closes it even if Fill throws. Fill opens the
    ''' closed connection itself and loads every row into a detached DataTable, which stays usable
    ''' after disposal. Both parameters are always bound, and callers that omit notificationId pass
    ''' 0.
    ''' </summary>
    Private Function Query(sql As String, Optional notificationId As Integer = 0) As DataTable
        Dim table As New DataTable()
        Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Database").ConnectionString)
            Dim command As New NpgsqlCommand(sql, connection)
            ' The user filter is taken from the session rather than from any posted field, so each
            ' query only reaches the signed-in user's rows.
            command.Parameters.AddWithValue("UserID", CStr(Session("UserID")))
            command.Parameters.AddWithValue("NotificationID", notificationId)
            Call New NpgsqlDataAdapter(command).Fill(table)
        End Using
        Return table
    End Function
End Class
