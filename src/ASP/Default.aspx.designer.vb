Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
    Public Class default_aspx
        Inherits Global._default

        Private Shared initialized As Boolean
        Private Shared stringResource As Object
        Private Shared fileDependencies As Object

        <DebuggerNonUserCode()>
        Public Sub New()
            Me.AppRelativeVirtualPath = "~/Default.aspx"
            If Not initialized Then
                stringResource = Me.ReadStringResource()
                Dim dependencies As String() = New String(1) {}
                dependencies(0) = "~/Default.aspx"
                dependencies(1) = "~/Default.aspx.vb"
                fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                initialized = True
            End If
        End Sub

        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function BuildFaviconLink() As HtmlLink
            Dim link As New HtmlLink()
            CType(link, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            CType(link, IAttributeAccessor).SetAttribute("type", "image/x-icon")
            link.Href = "~/images/favicon.ico"
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/stylesheet-8000.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildMenuStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/Menu.MetroTouch.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildHomepageStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            link.Href = "~/App_Themes/homepage-8215.css"
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, IAttributeAccessor).SetAttribute("type", "text/css")
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSlideInPanelStylesheetLink() As HtmlLink
            Dim link As New HtmlLink()
            CType(link, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            link.Href = "~/App_Themes/SlideInPanel/style.css"
            Return link
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPageTitle() As HtmlTitle
            Return New HtmlTitle()
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLitHead() As WebControls.Literal
            Dim literal As New WebControls.Literal()
            litHead = literal
            literal.ID = "litHead"
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTrackCodeUsage1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            TrackCodeUsage1 = codeBlock
            codeBlock.ID = "TrackCodeUsage1"
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock1() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock1))
            Return codeBlock
        End Function

        Private Sub RenderRadCodeBlock1(writer As HtmlTextWriter, parameterContainer As Control)
            Me.WriteUTF8ResourceString(writer, 0, 3024, True)
            writer.Write(Session("BuildNo"))
            writer.Write("';" & vbCrLf & Space(24) & "var ProposedBuildNo = '")
            writer.Write(Session("ProposedBuildNo"))
            writer.Write("';" & vbCrLf & Space(24) & "if (parseInt(BuildNo) > parseInt(ProposedBuildNo)) {" & vbCrLf & Space(28) & "var PassiveNode = '")
            writer.Write(Session("PassiveNode"))
            writer.Write("';" & vbCrLf & Space(28) & "var tabStrip = $find(""")
            writer.Write(RadTabStrip1.ClientID)
            Me.WriteUTF8ResourceString(writer, 3024, 508, True)
            writer.Write(Session("MenuPinned"))
            Me.WriteUTF8ResourceString(writer, 3532, 385, True)
            writer.Write(Session("PolicyAlertOption"))
            writer.Write("';" & vbCrLf & Space(24) & "var UAPAccepted = '")
            writer.Write(Session("UAPAccepted"))
            writer.Write("';" & vbCrLf & Space(24) & "var UAPReadForActiveSession = '")
            writer.Write(Session("PolicyReadForActiveSession"))
            writer.Write("';" & vbCrLf & Space(24) & "var intHandshakeRequestID = '")
            writer.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")))
            Me.WriteUTF8ResourceString(writer, 3917, 1439, True)
            writer.Write(Server.HtmlEncode(Request.QueryString("ViewPassword")))
            writer.Write("';" & vbCrLf & Space(24) & "var viewPasswordListLink = '")
            writer.Write(Server.HtmlEncode(Request.QueryString("ViewPasswordList")))
            writer.Write("';" & vbCrLf & Space(24) & "var viewFolderLink = '")
            writer.Write(Server.HtmlEncode(Request.QueryString("ViewFolder")))
            writer.Write("';" & vbCrLf & Space(24) & "var viewHostFolderLink = '")
            writer.Write(Server.HtmlEncode(Request.QueryString("ViewHostFolder")))
            writer.Write("';" & vbCrLf & Space(24) & "var viewHostLink = '")
            writer.Write(Server.HtmlEncode(Request.QueryString("ViewHost")))
            Me.WriteUTF8ResourceString(writer, 5356, 419, True)
            writer.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()))
            Me.WriteUTF8ResourceString(writer, 5775, 545, True)
            writer.Write(RadTabStrip1.ClientID)
            Me.WriteUTF8ResourceString(writer, 6320, 6307, True)
            writer.Write(Session("AutoClearClipboard"))
            Me.WriteUTF8ResourceString(writer, 12627, 1642, True)
            writer.Write(Searchbox.ClientID)
            Me.WriteUTF8ResourceString(writer, 14269, 4291, True)
            writer.Write(RadTabStrip1.ClientID)
            Me.WriteUTF8ResourceString(writer, 18560, 19745, True)
            writer.Write(RadMenu2.ClientID)
            writer.Write(""");" & vbCrLf & Space(28) & "break;" & vbCrLf & vbCrLf & Space(24) & "case 'Tools':" & vbCrLf & Space(28) & "menu = $find(""")
            writer.Write(RadMenu3.ClientID)
            writer.Write(""");" & vbCrLf & Space(28) & "break;" & vbCrLf & vbCrLf & Space(24) & "case 'Reports':" & vbCrLf & Space(28) & "menu = $find(""")
            writer.Write(RadMenu5.ClientID)
            writer.Write(""");" & vbCrLf & Space(28) & "break;" & vbCrLf & vbCrLf & Space(24) & "case 'Preferences':" & vbCrLf & Space(28) & "menu = $find(""")
            writer.Write(RadMenu6.ClientID)
            writer.Write(""");" & vbCrLf & Space(28) & "break;" & vbCrLf & vbCrLf & Space(24) & "case 'Help':" & vbCrLf & Space(28) & "menu = $find(""")
            writer.Write(RadMenu8.ClientID)
            Me.WriteUTF8ResourceString(writer, 38305, 3201, True)
            writer.Write(RadMenu2.ClientID)
            Me.WriteUTF8ResourceString(writer, 41506, 548, True)
            writer.Write(RadMenu3.ClientID)
            Me.WriteUTF8ResourceString(writer, 42054, 536, True)
            writer.Write(RadMenu5.ClientID)
            Me.WriteUTF8ResourceString(writer, 42590, 540, True)
            writer.Write(RadMenu6.ClientID)
            Me.WriteUTF8ResourceString(writer, 43130, 547, True)
            writer.Write(RadMenu8.ClientID)
            Me.WriteUTF8ResourceString(writer, 43677, 1043, True)
            writer.Write(RadMenu2.ClientID)
            Me.WriteUTF8ResourceString(writer, 44720, 451, True)
            writer.Write(RadMenu3.ClientID)
            Me.WriteUTF8ResourceString(writer, 45171, 443, True)
            writer.Write(RadMenu5.ClientID)
            Me.WriteUTF8ResourceString(writer, 45614, 445, True)
            writer.Write(RadMenu6.ClientID)
            Me.WriteUTF8ResourceString(writer, 46059, 448, True)
            writer.Write(RadMenu8.ClientID)
            Me.WriteUTF8ResourceString(writer, 46507, 1057, True)
            writer.Write(RadMenu2.ClientID)
            Me.WriteUTF8ResourceString(writer, 47564, 515, True)
            writer.Write(RadMenu3.ClientID)
            Me.WriteUTF8ResourceString(writer, 48079, 503, True)
            writer.Write(RadMenu5.ClientID)
            Me.WriteUTF8ResourceString(writer, 48582, 507, True)
            writer.Write(RadMenu6.ClientID)
            Me.WriteUTF8ResourceString(writer, 49089, 515, True)
            writer.Write(RadMenu8.ClientID)
            Me.WriteUTF8ResourceString(writer, 49604, 556, True)
            writer.Write(RadMenu2.ClientID)
            Me.WriteUTF8ResourceString(writer, 50160, 460, True)
            writer.Write(RadMenu3.ClientID)
            Me.WriteUTF8ResourceString(writer, 50620, 454, True)
            writer.Write(RadMenu5.ClientID)
            Me.WriteUTF8ResourceString(writer, 51074, 454, True)
            writer.Write(RadMenu6.ClientID)
            Me.WriteUTF8ResourceString(writer, 51528, 505, True)
            writer.Write(RadMenu8.ClientID)
            Me.WriteUTF8ResourceString(writer, 52033, 1694, True)
            writer.Write(Searchbox.ClientID)
            writer.Write(""");" & vbCrLf & Space(20) & "var SearchboxValue = mySearchBox.get_text();" & vbCrLf & Space(20) & "return SearchboxValue;" & vbCrLf & Space(16) & "}" & vbCrLf & vbCrLf & Space(16) & "function clearSearchPhrase() {" & vbCrLf & Space(20) & "var mySearchBox = $find(""")
            writer.Write(Searchbox.ClientID)
            writer.Write(""");" & vbCrLf & Space(20) & "mySearchBox.get_inputElement().value = """"" & vbCrLf & Space(16) & "}" & vbCrLf & vbCrLf & Space(16) & "function navToHostRemoteSessionLauncher(HostName) {" & vbCrLf & Space(20) & "var mySearchBox = $find(""")
            writer.Write(Searchbox.ClientID)
            Me.WriteUTF8ResourceString(writer, 53727, 959, True)
            writer.Write(Searchbox.ClientID)
            writer.Write(""");" & vbCrLf & Space(20) & "var SearchboxValue = mySearchBox.get_text();" & vbCrLf & Space(20) & "var tabStrip = $find(""")
            writer.Write(RadTabStrip1.ClientID)
            writer.Write(""");" & vbCrLf & Space(20) & "var selectedTab = tabStrip.get_selectedTab().get_text();" & vbCrLf & Space(20) & "var searchSuffix = 'False';" & vbCrLf & Space(20) & "var HostsTabPermissions = '")
            writer.Write(Session("HostsTabPermissions"))
            Me.WriteUTF8ResourceString(writer, 54686, 6208, True)
            writer.Write(HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")))
            writer.Write("';" & vbCrLf & Space(28) & "var outstandingHandshakeRequests = '")
            writer.Write(QueryHandshakeRequests())
            Me.WriteUTF8ResourceString(writer, 60894, 1183, True)
            writer.Write(RadTabStrip1.ClientID)
            Me.WriteUTF8ResourceString(writer, 62077, 592, True)
            writer.Write(Session("InvoiceURL"))
            Me.WriteUTF8ResourceString(writer, 62669, 940, True)
            writer.Write(Session("BuildNo"))
            writer.Write("';" & vbCrLf & Space(28) & "var ProposedBuildNo = '")
            writer.Write(Session("ProposedBuildNo"))
            writer.Write("';" & vbCrLf & Space(28) & "//Check if the BuildNo in the database is greater than what this code build is currently" & vbCrLf & Space(28) & "if (parseInt(BuildNo) > parseInt(ProposedBuildNo)) {" & vbCrLf & Space(32) & "var PassiveNode = '")
            writer.Write(Session("PassiveNode"))
            writer.Write("';" & vbCrLf & Space(32) & "var tabStrip = $find(""")
            writer.Write(RadTabStrip1.ClientID)
            Me.WriteUTF8ResourceString(writer, 63609, 476, True)
            writer.Write(Session("PassiveNode"))
            writer.Write("';" & vbCrLf & Space(32) & "var tabStrip = $find(""")
            writer.Write(RadTabStrip1.ClientID)
            Me.WriteUTF8ResourceString(writer, 64085, 1438, True)
            writer.Write(RadTabStrip1.ClientID)
            Me.WriteUTF8ResourceString(writer, 65523, 689, True)
            writer.Write(Session("DefaultPasswordGeneratorToolbar"))
            writer.Write("';" & vbCrLf & Space(20) & "var UserID = '")
            writer.Write(HttpUtility.HtmlEncode(Session("UserID").Replace("\", "-")))
            Me.WriteUTF8ResourceString(writer, 66212, 502, True)
            writer.Write(Session("PasswordGeneratorAPIKey"))
            writer.Write("'" & vbCrLf & Space(24) & "}" & vbCrLf & Space(20) & "});" & vbCrLf & vbCrLf & Space(20) & "$.getJSON(API_Url, function (data) {" & vbCrLf & Space(24) & "$.each(data, function (index, element) {" & vbCrLf & Space(28) & "var mySearchBox = $find(""")
            writer.Write(Searchbox.ClientID)
            Me.WriteUTF8ResourceString(writer, 66714, 591, True)
            writer.Write(Searchbox.ClientID)
            Me.WriteUTF8ResourceString(writer, 67305, 461, True)
            writer.Write(Searchbox.ClientID)
            Me.WriteUTF8ResourceString(writer, 67766, 527, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildTrackCodeUsage2() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            TrackCodeUsage2 = codeBlock
            codeBlock.ID = "TrackCodeUsage2"
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildHead1() As HtmlHead
            Dim head As New HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            Dim parser As IParserAccessor = head
            parser.AddParsedSubObject(BuildFaviconLink())
            parser.AddParsedSubObject(BuildStylesheetLink())
            parser.AddParsedSubObject(BuildMenuStylesheetLink())
            parser.AddParsedSubObject(BuildHomepageStylesheetLink())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68293, 291, True))
            parser.AddParsedSubObject(BuildSlideInPanelStylesheetLink())
            parser.AddParsedSubObject(New LiteralControl(" <!-- Resource style -->" & vbCrLf & vbTab & Space(4) & "<script src=""/App_JScript/SlideInPanel/modernizr.js""></script> <!-- Modernizr -->" & vbCrLf & Space(8)))
            parser.AddParsedSubObject(BuildPageTitle())
            parser.AddParsedSubObject(BuildLitHead())
            parser.AddParsedSubObject(BuildTrackCodeUsage1())
            parser.AddParsedSubObject(BuildRadCodeBlock1())
            parser.AddParsedSubObject(BuildTrackCodeUsage2())
            Return head
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadScriptManager1() As RadScriptManager
            Dim manager As New RadScriptManager()
            RadScriptManager1 = manager
            manager.ID = "RadScriptManager1"
            manager.AsyncPostBackTimeout = 3600
            Return manager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPopupWindow() As RadWindowManager
            Dim windowManager As New RadWindowManager()
            PopupWindow = windowManager
            windowManager.ApplyStyleSheetSkin(Me)
            windowManager.ID = "PopupWindow"
            windowManager.Skin = "Metro"
            windowManager.Width = New WebControls.Unit(400.0, WebControls.UnitType.Pixel)
            windowManager.Height = New WebControls.Unit(200.0, WebControls.UnitType.Pixel)
            windowManager.VisibleStatusbar = False
            windowManager.Modal = True
            windowManager.Behaviors = WindowBehaviors.Resize Or WindowBehaviors.Move
            windowManager.VisibleTitlebar = True
            windowManager.AutoSizeBehaviors = WindowAutoSizeBehaviors.WidthProportional Or WindowAutoSizeBehaviors.HeightProportional
            windowManager.ShowContentDuringLoad = False
            windowManager.ReloadOnShow = False
            windowManager.VisibleOnPageLoad = False
            windowManager.DestroyOnClose = True
            windowManager.KeepInScreenBounds = True
            windowManager.OnClientClose = "OnClientCloseHandler"
            windowManager.OnClientDragStart = "WindowDragStart"
            CType(windowManager, IAttributeAccessor).SetAttribute("style", "z-index: 7002 !important;")
            Return windowManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPopUpMessageUpdatedControl() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "PopUpMessage"
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildPopUpMessageUpdatedControls(updatedControls As AjaxUpdatedControlsCollection)
            updatedControls.Add(BuildPopUpMessageUpdatedControl())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildPopUpMessageAjaxSetting() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "PopUpMessage"
            BuildPopUpMessageUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildClearClipboardUpdatedControl() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "ClearClipboardButton"
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildClearClipboardUpdatedControls(updatedControls As AjaxUpdatedControlsCollection)
            updatedControls.Add(BuildClearClipboardUpdatedControl())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildClearClipboardAjaxSetting() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "ClearClipboardButton"
            BuildClearClipboardUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildClearNotificationsButtonDivUpdate() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "NotificationsButtonDiv"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildClearNotificationCountUpdate() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "NotificationCount"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildClearNotificationsListViewUpdate() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "NotificationsListView"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildClearSearchboxUpdate() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "Searchbox"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildProcessClearNotificationsUpdatedControls(updatedControls As AjaxUpdatedControlsCollection)
            updatedControls.Add(BuildClearNotificationsButtonDivUpdate())
            updatedControls.Add(BuildClearNotificationCountUpdate())
            updatedControls.Add(BuildClearNotificationsListViewUpdate())
            updatedControls.Add(BuildClearSearchboxUpdate())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildProcessClearNotificationsAjaxSetting() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "ProcessClearNotificationsButton"
            BuildProcessClearNotificationsUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUpdateNotificationsButtonDivUpdate() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "NotificationsButtonDiv"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUpdateNotificationCountUpdate() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "NotificationCount"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUpdateNotificationsListViewUpdate() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "NotificationsListView"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUpdateSearchboxUpdate() As AjaxUpdatedControl
            Dim updated As New AjaxUpdatedControl()
            updated.ControlID = "Searchbox"
            updated.UpdatePanelRenderMode = UpdatePanelRenderMode.Inline
            Return updated
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildUpdateNotificationsUpdatedControls(updatedControls As AjaxUpdatedControlsCollection)
            updatedControls.Add(BuildUpdateNotificationsButtonDivUpdate())
            updatedControls.Add(BuildUpdateNotificationCountUpdate())
            updatedControls.Add(BuildUpdateNotificationsListViewUpdate())
            updatedControls.Add(BuildUpdateSearchboxUpdate())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildUpdateNotificationsAjaxSetting() As AjaxSetting
            Dim setting As New AjaxSetting()
            setting.AjaxControlID = "UpdateNotificationsButton"
            BuildUpdateNotificationsUpdatedControls(setting.UpdatedControls)
            Return setting
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildAjaxSettings(settings As AjaxSettingsCollection)
            settings.Add(BuildPopUpMessageAjaxSetting())
            settings.Add(BuildClearClipboardAjaxSetting())
            settings.Add(BuildProcessClearNotificationsAjaxSetting())
            settings.Add(BuildUpdateNotificationsAjaxSetting())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadAjaxManager1() As RadAjaxManager
            Dim ajaxManager As New RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            CType(ajaxManager, IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            BuildAjaxSettings(ajaxManager.AjaxSettings)
            Return ajaxManager
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordstateLogo() As HtmlImage
            Dim image As New HtmlImage()
            PasswordstateLogo = image
            image.ID = "PasswordstateLogo"
            image.Src = "/images/logos/passwordstate_logo.png"
            image.Alt = "Passwordstate Home Page"
            CType(image, IAttributeAccessor).SetAttribute("style", "float: left; border-style: none; padding-right: 10px; padding-left: 5px;")
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLogoTD() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            logoTD = cell
            cell.ID = "logoTD"
            CType(cell, IAttributeAccessor).SetAttribute("style", "width: 212px; vertical-align: middle !important;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(40) & "<a href=""/"" title=""Passwordstate Home Page"">" & vbCrLf & Space(44)))
            parser.AddParsedSubObject(BuildPasswordstateLogo())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(40) & "</a>" & Space(40) & vbCrLf & Space(36)))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildBuildLabel() As WebControls.Label
            Dim label As New WebControls.Label()
            BuildLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "BuildLabel"
            label.Text = ""
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildBuildDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            BuildDiv = div
            div.ID = "BuildDiv"
            div.Visible = True
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(44)))
            parser.AddParsedSubObject(BuildBuildLabel())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;" & vbCrLf & Space(40)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPassiveNodeMessage() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PassiveNodeMessage = div
            div.ID = "PassiveNodeMessage"
            div.Visible = False
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; font-size: 13px; color: White; margin-left: 7px; margin-right: 10px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(44) & "(High Availability Passive Node - Read Only)&nbsp;" & vbCrLf & Space(40)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildA5() As HtmlAnchor
            Dim anchor As New HtmlAnchor()
            A5 = anchor
            anchor.ID = "A5"
            anchor.HRef = "#"
            CType(anchor, IAttributeAccessor).SetAttribute("onclick", "viewAdminAreaForMaintenanceMode(); return false;")
            anchor.Title = ""
            CType(anchor, IAttributeAccessor).SetAttribute("style", "color: White; text-decoration: underline;")
            Dim parser As IParserAccessor = anchor
            parser.AddParsedSubObject(New LiteralControl("Maintenance Mode"))
            Return anchor
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildMaintenanceModeDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            MaintenanceModeDiv = div
            div.ID = "MaintenanceModeDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; width: 150px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; font-size: 13px; color: White; display:none;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl("("))
            parser.AddParsedSubObject(BuildA5())
            parser.AddParsedSubObject(New LiteralControl(")"))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildHeaderColumn() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            HeaderColumn = cell
            cell.ID = "HeaderColumn"
            CType(cell, IAttributeAccessor).SetAttribute("style", "vertical-align: bottom !important;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(40)))
            parser.AddParsedSubObject(BuildBuildDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(40)))
            parser.AddParsedSubObject(BuildPassiveNodeMessage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(40) & vbCrLf & Space(41)))
            parser.AddParsedSubObject(BuildMaintenanceModeDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(36)))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSearchbox() As RadSearchBox
            Dim searchBox As New RadSearchBox()
            Me.Searchbox = searchBox
            searchBox.ApplyStyleSheetSkin(Me)
            searchBox.ID = "Searchbox"
            searchBox.Width = New WebControls.Unit(280.0, WebControls.UnitType.Pixel)
            searchBox.Filter = SearchBoxFilter.StartsWith
            searchBox.Skin = "Metro"
            CType(searchBox, IAttributeAccessor).SetAttribute("AutoPostBack", "false")
            searchBox.EnableAutoComplete = False
            searchBox.TabIndex = 0
            searchBox.OnClientSearch = "searchPasswordOrHost"
            searchBox.ToolTip = "Append P or H to specifically search for Passwords or Hosts"
            searchBox.EmptyMessage = "Search Passwords or Hosts ..."
            CType(searchBox, IAttributeAccessor).SetAttribute("style", "position: relative !important;")
            Return searchBox
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildSpellButton() As WebControls.ImageButton
            Dim button As New WebControls.ImageButton()
            SpellButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "SpellButton"
            button.ImageUrl = "~/images/spell.png"
            button.ToolTip = "Click to spell out the password"
            button.TabIndex = 101
            button.CausesValidation = False
            button.OnClientClick = "SpellButtonClicked(); return false;"
            button.ImageAlign = WebControls.ImageAlign.TextTop
            CType(button, IAttributeAccessor).SetAttribute("style", "-webkit-user-select: none; -khtml-user-select: none; -moz-user-select: none; -o-user-select: none; user-select: none; position: relative; z-index: 999999999; float: right; margin-top: -22px !important; margin-right: 50px !important;  display: none; ")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildEraseButton() As WebControls.ImageButton
            Dim button As New WebControls.ImageButton()
            EraseButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "EraseButton"
            button.BorderStyle = WebControls.BorderStyle.None
            button.BorderWidth = New WebControls.Unit(0.0, WebControls.UnitType.Pixel)
            button.ImageUrl = "~/images/black-clean-16.png"
            button.OnClientClick = "EraseButtonClicked(); return false;"
            button.Width = New WebControls.Unit(16.0, WebControls.UnitType.Pixel)
            button.Height = New WebControls.Unit(16.0, WebControls.UnitType.Pixel)
            CType(button, IAttributeAccessor).SetAttribute("style", "-webkit-user-select: none; -khtml-user-select: none; -moz-user-select: none; -o-user-select: none; user-select: none; position: relative; z-index: 999999999; float: right; margin-top: -22px !important; margin-right: 30px !important; display: none;")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildGlobalSearchDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GlobalSearchDiv = div
            div.ID = "GlobalSearchDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "margin-right: 10px !important; position: relative !important; width: 284px !important;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(56)))
            parser.AddParsedSubObject(BuildSearchbox())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(56)))
            parser.AddParsedSubObject(BuildSpellButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(56)))
            parser.AddParsedSubObject(BuildEraseButton())
            parser.AddParsedSubObject(New LiteralControl(Space(45) & vbCrLf & Space(52)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildGlobalSearchTD() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            GlobalSearchTD = cell
            cell.ID = "GlobalSearchTD"
            CType(cell, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; height: 100%; padding: 0px; margin: 0px; border: 0px;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(53)))
            parser.AddParsedSubObject(BuildGlobalSearchDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(48)))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordGeneratorDIV() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PasswordGeneratorDIV = div
            div.ID = "PasswordGeneratorDIV"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 50px !important; height: 100%; border-left: 1px solid #9ebfd8; background: url(/images/white-calculator-16.png) no-repeat center;")
            CType(div, IAttributeAccessor).SetAttribute("onclick", "GeneratePassword(); return false;")
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordGeneratorTD() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            PasswordGeneratorTD = cell
            cell.ID = "PasswordGeneratorTD"
            CType(cell, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; height: 100%; padding: 0px; margin: 0px; border: 0px;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(52)))
            parser.AddParsedSubObject(BuildPasswordGeneratorDIV())
            parser.AddParsedSubObject(New LiteralControl(Space(42) & vbCrLf & Space(48)))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildNotificationCount() As HtmlGenericControl
            Dim span As New HtmlGenericControl("span")
            NotificationCount = span
            span.ID = "NotificationCount"
            CType(span, IAttributeAccessor).SetAttribute("class", "badge")
            CType(span, IAttributeAccessor).SetAttribute("style", "position: relative !important; float: right; margin-right: 3px;")
            Return span
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildNotificationsButtonDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            NotificationsButtonDiv = div
            div.ID = "NotificationsButtonDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 50px; height: 200px !important; background: url(/images/white-notifications-fill-16.png) no-repeat center;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(56)))
            parser.AddParsedSubObject(BuildNotificationCount())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(52)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildNotificationsTD() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            NotificationsTD = cell
            cell.ID = "NotificationsTD"
            CType(cell, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; height: 100% !important; padding: 0px; margin: 0px; border: 0px; border-left: 1px solid #9ebfd8; ")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(52) & "<a href=""#0"" class=""cd-btn"">" & vbCrLf & Space(52)))
            parser.AddParsedSubObject(BuildNotificationsButtonDiv())
            parser.AddParsedSubObject(New LiteralControl("  " & vbCrLf & Space(52) & "</a>" & vbCrLf & Space(48)))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUserName() As WebControls.Label
            Dim label As New WebControls.Label()
            UserName = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "UserName"
            CType(label, IAttributeAccessor).SetAttribute("style", "padding-right: 25px;")
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUserNameButtonDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            UserNameButtonDiv = div
            div.ID = "UserNameButtonDiv"
            CType(div, IAttributeAccessor).SetAttribute("class", "vcenter")
            CType(div, IAttributeAccessor).SetAttribute("style", "height: 100%; border-left: 1px solid #9ebfd8; color: white; white-space:nowrap;")
            CType(div, IAttributeAccessor).SetAttribute("onclick", "return Goto_Preferences();")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & Space(56) & "<img  src=""/images/white-preferences-16.png"" alt="""" style=""padding-left: 15px; padding-right: 7px; margin-top: -3px;"" />"))
            parser.AddParsedSubObject(BuildUserName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(52)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildUserNameTD() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            UserNameTD = cell
            cell.ID = "UserNameTD"
            CType(cell, IAttributeAccessor).SetAttribute("style", "vertical-align: middle; height: 100%; padding: 0px; margin: 0px; border: 0px;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(52)))
            parser.AddParsedSubObject(BuildUserNameButtonDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(48)))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildLogoutButtonDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            LogoutButtonDiv = div
            div.ID = "LogoutButtonDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 50px; height: 100%; border-left: 1px solid #9ebfd8; background: url(/images/white-logoff-16.png) no-repeat center;")
            CType(div, IAttributeAccessor).SetAttribute("onclick", "return Logout_Clicked();")
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildGlobalToolbarID() As HtmlTableCell
            Dim cell As New HtmlTableCell("td")
            GlobalToolbarID = cell
            cell.ID = "GlobalToolbarID"
            CType(cell, IAttributeAccessor).SetAttribute("style", "height: 100% !important; width: 564px !important; vertical-align: middle; border: 0px; padding: 0px;")
            Dim parser As IParserAccessor = cell
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(40) & "<table style=""border: 0px; padding: 0px; height: 100% !important;"">" & vbCrLf & Space(44) & "<tr>" & vbCrLf & Space(48)))
            parser.AddParsedSubObject(BuildGlobalSearchTD())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(48)))
            parser.AddParsedSubObject(BuildPasswordGeneratorTD())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(48)))
            parser.AddParsedSubObject(BuildNotificationsTD())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(48)))
            parser.AddParsedSubObject(BuildUserNameTD())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(48) & "<td style=""vertical-align: middle; height: 100%; width: 50px !important; padding: 0px; margin: 0px; border: 0px;"">" & vbCrLf & Space(52)))
            parser.AddParsedSubObject(BuildLogoutButtonDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(48) & "</td>" & vbCrLf & Space(44) & "</tr>" & vbCrLf & Space(40) & "</table> " & vbCrLf & Space(36)))
            Return cell
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildHeaderTableCells(cells As HtmlTableCellCollection)
            cells.Add(BuildLogoTD())
            cells.Add(BuildHeaderColumn())
            cells.Add(BuildGlobalToolbarID())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildHeaderTableRow() As HtmlTableRow
            Dim row As New HtmlTableRow()
            BuildHeaderTableCells(row.Cells)
            Return row
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildHeaderTableRows(rows As HtmlTableRowCollection)
            rows.Add(BuildHeaderTableRow())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildHeaderTable() As HtmlTable
            Dim table As New HtmlTable()
            headerTable = table
            table.ID = "headerTable"
            CType(table, IAttributeAccessor).SetAttribute("style", "width: 100%; border-style: none; border-spacing: 0px !important; ")
            BuildHeaderTableRows(table.Rows)
            Return table
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildShowHideMenuImage() As WebControls.Image
            Dim image As New WebControls.Image()
            ShowHideMenuImage = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "ShowHideMenuImage"
            CType(image, IAttributeAccessor).SetAttribute("src", "/images/white-menushowhide-16.png")
            CType(image, IAttributeAccessor).SetAttribute("style", "width: 13px; height: 13px; border: none;")
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildShowHideMenuLink() As HtmlAnchor
            Dim anchor As New HtmlAnchor()
            ShowHideMenuLink = anchor
            anchor.ID = "ShowHideMenuLink"
            anchor.HRef = "#"
            CType(anchor, IAttributeAccessor).SetAttribute("onclick", "ShowHideVerticalMenu('0'); return false;")
            anchor.Title = "Click to expand or collapse the Navigation Menu"
            CType(anchor, IAttributeAccessor).SetAttribute("style", "float: left; padding-top: 12px; padding-left: 10px;")
            Dim parser As IParserAccessor = anchor
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(36)))
            parser.AddParsedSubObject(BuildShowHideMenuImage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            Return anchor
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPinnedImage() As HtmlImage
            Dim image As New HtmlImage()
            PinnedImage = image
            image.ID = "PinnedImage"
            image.Src = "/images/white-unpinned-16.png"
            image.Alt = ""
            CType(image, IAttributeAccessor).SetAttribute("style", "float: right; border-style: none; width: 14px; height: 14px;")
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPinMenuLink() As HtmlAnchor
            Dim anchor As New HtmlAnchor()
            PinMenuLink = anchor
            anchor.ID = "PinMenuLink"
            anchor.HRef = "#"
            CType(anchor, IAttributeAccessor).SetAttribute("onclick", "PinUnpinMenu(); return false;")
            anchor.Title = "Pin or Unpin Menu"
            CType(anchor, IAttributeAccessor).SetAttribute("style", "float: right; padding-top: 14px; padding-right: 10px;")
            Dim parser As IParserAccessor = anchor
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            parser.AddParsedSubObject(BuildPinnedImage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            Return anchor
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildExpandCollapseDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            ExpandCollapseDiv = div
            div.ID = "ExpandCollapseDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "height: 38px !important; width: 36px !important; background-color: #35373d; float: left; border-bottom: 1px solid #4a4b51;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            parser.AddParsedSubObject(BuildShowHideMenuLink())
            parser.AddParsedSubObject(New LiteralControl("   " & vbCrLf & vbCrLf & Space(32)))
            parser.AddParsedSubObject(BuildPinMenuLink())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(28)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordsTab() As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "PASSWORDS"
            tab.Selected = True
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildHostsTab() As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "HOSTS"
            tab.Font.Size = New WebControls.FontUnit(New WebControls.Unit(9.0, WebControls.UnitType.Point))
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAdministrationTab() As RadTab
            Dim tab As New RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "ADMINISTRATION"
            tab.Font.Size = New WebControls.FontUnit(New WebControls.Unit(9.0, WebControls.UnitType.Point))
            tab.Visible = False
            Return tab
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildTabs(tabs As RadTabCollection)
            tabs.Add(BuildPasswordsTab())
            tabs.Add(BuildHostsTab())
            tabs.Add(BuildAdministrationTab())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadTabStrip1() As RadTabStrip
            Dim tabStrip As New RadTabStrip()
            RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            tabStrip.Orientation = TabStripOrientation.HorizontalTop
            tabStrip.Width = New WebControls.Unit(400.0, WebControls.UnitType.Pixel)
            tabStrip.SelectedIndex = 0
            tabStrip.Skin = "Bootstrap"
            tabStrip.CausesValidation = False
            tabStrip.OnClientTabSelected = "OnClientTabSelected"
            BuildTabs(tabStrip.Tabs)
            Return tabStrip
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildNavTitle() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            NavTitle = div
            div.ID = "NavTitle"
            CType(div, IAttributeAccessor).SetAttribute("class", "panelTitle")
            CType(div, IAttributeAccessor).SetAttribute("style", "float: left; margin-left: 0px !important;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(47)))
            parser.AddParsedSubObject(BuildRadTabStrip1())
            parser.AddParsedSubObject(New LiteralControl(Space(47) & vbCrLf & Space(44)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildClearClipboardButton() As WebControls.LinkButton
            Dim button As New WebControls.LinkButton()
            ClearClipboardButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ClearClipboardButton"
            CType(button, IAttributeAccessor).SetAttribute("class", "ClearClipboardButton")
            CType(button, IAttributeAccessor).SetAttribute("data-clipboard-text", " ")
            button.CausesValidation = False
            button.Text = "Clear Clipboard"
            button.OnClientClick = "return clearNonIEClipboard();"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: none; float: right; margin-left: 10px; margin-right: 5px; margin-top: -5px; vertical-align: middle !important;")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildImpersonatingImage() As WebControls.Image
            Dim image As New WebControls.Image()
            image.ApplyStyleSheetSkin(Me)
            image.ImageUrl = "~/images/red-info-16.png"
            image.ImageAlign = WebControls.ImageAlign.TextTop
            Return image
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildImpersUserName() As WebControls.Label
            Dim label As New WebControls.Label()
            ImpersUserName = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "ImpersUserName"
            CType(label, IAttributeAccessor).SetAttribute("style", "")
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildImpersonatingUserDIV() As HtmlGenericControl
            Dim span As New HtmlGenericControl("span")
            ImpersonatingUserDIV = span
            span.ID = "ImpersonatingUserDIV"
            span.Visible = False
            CType(span, IAttributeAccessor).SetAttribute("style", "vertical-align: middle !important;")
            Dim parser As IParserAccessor = span
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(52)))
            parser.AddParsedSubObject(BuildImpersonatingImage())
            parser.AddParsedSubObject(New LiteralControl("&nbsp;Currently Impersonating - "))
            parser.AddParsedSubObject(BuildImpersUserName())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(48)))
            Return span
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildGreyHeaderBar() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            GreyHeaderBar = div
            div.ID = "GreyHeaderBar"
            CType(div, IAttributeAccessor).SetAttribute("class", "greyFill")
            CType(div, IAttributeAccessor).SetAttribute("style", "height: 38px !important; margin-left: 37px; border-left: 1px solid #35373d;  border-bottom: 1px solid #7e828f !important;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32) & "<table style=""width: 100%; border: none; border-spacing: 0px !important;"">" & vbCrLf & Space(36) & "<tr>" & vbCrLf & Space(40) & "<td>" & vbCrLf & Space(44)))
            parser.AddParsedSubObject(BuildNavTitle())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68584, 347, True))
            parser.AddParsedSubObject(BuildClearClipboardButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(46)))
            parser.AddParsedSubObject(BuildImpersonatingUserDIV())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(44) & "</div>" & vbCrLf & Space(40) & "</td>" & vbCrLf & Space(36) & "</tr>" & vbCrLf & Space(32) & "</table>" & vbCrLf & Space(28)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildWrapper() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            wrapper = div
            div.ID = "wrapper"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(24) & "<!-- Header -->" & vbCrLf & vbCrLf & Space(28)))
            parser.AddParsedSubObject(BuildHeaderTable())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(28)))
            parser.AddParsedSubObject(BuildExpandCollapseDiv())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(28)))
            parser.AddParsedSubObject(BuildGreyHeaderBar())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(24)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildMenuLinkButton(id As String, onClientClick As String, text As String) As WebControls.LinkButton
            Dim button As New WebControls.LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = id
            button.CssClass = "vPopOutMenuItem"
            button.CausesValidation = False
            button.OnClientClick = onClientClick
            CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(New LiteralControl(text))
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildPasswordsGroupSettings(groupSettings As RadMenuItemGroupSettings)
            groupSettings.ExpandDirection = ExpandDirection.Right
        End Sub

        <DebuggerNonUserCode()>
        Private Sub BuildPasswordsTemplate(container As Control)
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(68931, 535, True))
            parser.AddParsedSubObject(BuildMenuLinkButton("PasswordHomeButton2", "navMenuItemClicked('Passwords Home', 'V_RadMenu');return false;", vbCrLf & Space(64) & "Passwords Home" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("AddFolderButton2", "navMenuItemClicked('Add Folder', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Add Folder" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("NewPrivatePasswordListButton2", "navMenuItemClicked('Add Private Password List', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Add Private Password List" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(120) & vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("NewPasswordListButton2", "navMenuItemClicked('Add Shared Password List', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Add Shared Password List" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("BulkPermissionsButton2", "navMenuItemClicked('Administer Bulk Permissions', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Administer Bulk Permissions" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("ExpiringCalendarButton2", "navMenuItemClicked('Expiring Passwords Calendar', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Expiring Passwords Calendar" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("TemplatesButton2", "navMenuItemClicked('Password List Templates', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Password List Templates" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("RequestAccessPasswordListsButton2", "navMenuItemClicked('Request Access to Password Lists', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Request Access to Password Lists" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("RequestAccessPasswordsButton2", "navMenuItemClicked('Request Access to Passwords', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Request Access to Passwords" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("ToggleButton2", "navMenuItemClicked('Toggle All Password List Visibility', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Toggle All Password List Visibility" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(56)))
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildPasswordsTemplateItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf BuildPasswordsTemplate))
            item.Width = New WebControls.Unit(260.0, WebControls.UnitType.Pixel)
            item.Value = "PasswordsTemplate"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildPasswordsSubItems(items As RadMenuItemCollection)
            items.Add(BuildPasswordsTemplateItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildPasswordsMenuItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.Value = "Passwords"
            item.GroupSettings.OffsetY = -11
            item.GroupSettings.OffsetX = 1
            item.Width = New WebControls.Unit(36.0, WebControls.UnitType.Pixel)
            item.Height = New WebControls.Unit(42.0, WebControls.UnitType.Pixel)
            item.ImageUrl = "/images/nav-osc-white.png"
            CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -4px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
            CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Passwords Home', 'V_RadMenu'); return false;")
            BuildPasswordsGroupSettings(item.GroupSettings)
            BuildPasswordsSubItems(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildPasswordsMenuItems(items As RadMenuItemCollection)
            items.Add(BuildPasswordsMenuItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadMenu2() As RadMenu
            Dim menu As New RadMenu()
            RadMenu2 = menu
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu2"
            menu.EnableEmbeddedSkins = False
            menu.Skin = "MetroTouch"
            menu.ExpandAnimation.Type = AnimationType.None
            menu.CollapseAnimation.Type = AnimationType.None
            menu.ExpandDelay = 150
            menu.CollapseDelay = 150
            menu.Flow = ItemFlow.Horizontal
            menu.EnableImagePreloading = True
            menu.ClickToOpen = False
            CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
            BuildPasswordsMenuItems(menu.Items)
            Return menu
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPopOutMenu_Passwords() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PopOutMenu_Passwords = div
            div.ID = "PopOutMenu_Passwords"
            CType(div, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(36)))
            parser.AddParsedSubObject(BuildRadMenu2())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildToolsGroupSettings(groupSettings As RadMenuItemGroupSettings)
            groupSettings.ExpandDirection = ExpandDirection.Right
        End Sub

        <DebuggerNonUserCode()>
        Private Sub BuildToolsTemplate(container As Control)
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69466, 533, True))
            parser.AddParsedSubObject(BuildMenuLinkButton("DiscoveryButton2", "navMenuItemClicked('Account Discovery', 'V_RadMenu'); return false;", vbCrLf & Space(65) & "Account Discovery" & vbCrLf & Space(61)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("PasswordGeneratorButton2", "navMenuItemClicked('Password Generator', 'V_RadMenu');return false;", vbCrLf & Space(64) & "Password Generator" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("QueuedPasswordResetsButton2", "navMenuItemClicked('Password Resets in Progress', 'V_RadMenu'); return false;", vbCrLf & Space(68) & "Password Resets in Progress" & vbCrLf & Space(61)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60)))
            parser.AddParsedSubObject(BuildMenuLinkButton("SelfDestructButton2", "navMenuItemClicked('Self Destruct Message', 'V_RadMenu'); return false;", vbCrLf & Space(64) & "Self Destruct Message" & vbCrLf & Space(60)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(56)))
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildToolsTemplateItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf BuildToolsTemplate))
            item.Width = New WebControls.Unit(260.0, WebControls.UnitType.Pixel)
            item.Value = "ToolsTemplate"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildToolsSubItems(items As RadMenuItemCollection)
            items.Add(BuildToolsTemplateItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildToolsMenuItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.Value = "Tools"
            item.GroupSettings.OffsetY = -11
            item.GroupSettings.OffsetX = 1
            item.Width = New WebControls.Unit(36.0, WebControls.UnitType.Pixel)
            item.Height = New WebControls.Unit(42.0, WebControls.UnitType.Pixel)
            item.ImageUrl = "/images/white-tools-16.png"
            CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
            CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Account Discovery', 'V_RadMenu');return false;")
            BuildToolsGroupSettings(item.GroupSettings)
            BuildToolsSubItems(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildToolsMenuItems(items As RadMenuItemCollection)
            items.Add(BuildToolsMenuItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadMenu3() As RadMenu
            Dim menu As New RadMenu()
            RadMenu3 = menu
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu3"
            menu.EnableEmbeddedSkins = False
            menu.Skin = "MetroTouch"
            menu.ExpandAnimation.Type = AnimationType.None
            menu.ExpandDelay = 150
            menu.CollapseAnimation.Type = AnimationType.None
            menu.CollapseDelay = 150
            menu.Flow = ItemFlow.Horizontal
            menu.EnableImagePreloading = True
            menu.ClickToOpen = False
            CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
            BuildToolsMenuItems(menu.Items)
            Return menu
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPopOutMenu_Tools() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PopOutMenu_Tools = div
            div.ID = "PopOutMenu_Tools"
            CType(div, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(36)))
            parser.AddParsedSubObject(BuildRadMenu3())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildReportsGroupSettings(groupSettings As RadMenuItemGroupSettings)
            groupSettings.ExpandDirection = ExpandDirection.Right
        End Sub

        <DebuggerNonUserCode()>
        Private Sub BuildReportsTemplate(container As Control)
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(69999, 541, True))
            parser.AddParsedSubObject(BuildMenuLinkButton("AuditingButton2", "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;", vbCrLf & Space(68) & "Auditing" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("AuditingGraphsButton2", "navMenuItemClicked('Auditing Graphs', 'V_RadMenu'); return false;", vbCrLf & Space(68) & "Auditing Graphs" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("ScheduledReportsButton2", "navMenuItemClicked('Scheduled Reports', 'V_RadMenu'); return false;", vbCrLf & Space(68) & "Scheduled Reports" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(56)))
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildReportsTemplateItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf BuildReportsTemplate))
            item.Width = New WebControls.Unit(260.0, WebControls.UnitType.Pixel)
            item.Value = "ReportsTemplate"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildReportsSubItems(items As RadMenuItemCollection)
            items.Add(BuildReportsTemplateItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildReportsMenuItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.Value = "Reports"
            item.GroupSettings.OffsetY = -11
            item.GroupSettings.OffsetX = 1
            item.Width = New WebControls.Unit(36.0, WebControls.UnitType.Pixel)
            item.Height = New WebControls.Unit(42.0, WebControls.UnitType.Pixel)
            item.ImageUrl = "/images/white-reporting-16.png"
            CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
            CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;")
            BuildReportsGroupSettings(item.GroupSettings)
            BuildReportsSubItems(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildReportsMenuItems(items As RadMenuItemCollection)
            items.Add(BuildReportsMenuItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadMenu5() As RadMenu
            Dim menu As New RadMenu()
            RadMenu5 = menu
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu5"
            menu.EnableEmbeddedSkins = False
            menu.Skin = "MetroTouch"
            menu.ExpandAnimation.Type = AnimationType.None
            menu.ExpandDelay = 150
            menu.CollapseAnimation.Type = AnimationType.None
            menu.CollapseDelay = 150
            menu.Flow = ItemFlow.Horizontal
            menu.EnableImagePreloading = True
            menu.ClickToOpen = False
            CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
            BuildReportsMenuItems(menu.Items)
            Return menu
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPopOutMenu_Reports() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PopOutMenu_Reports = div
            div.ID = "PopOutMenu_Reports"
            CType(div, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(36)))
            parser.AddParsedSubObject(BuildRadMenu5())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildPreferencesGroupSettings(groupSettings As RadMenuItemGroupSettings)
            groupSettings.ExpandDirection = ExpandDirection.Right
        End Sub

        <DebuggerNonUserCode()>
        Private Sub BuildPreferencesTemplate(container As Control)
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(70540, 545, True))
            parser.AddParsedSubObject(BuildMenuLinkButton("PreferencesButton2", "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;", vbCrLf & Space(68) & "Preferences" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("EmailNotificationsButton2", "navMenuItemClicked('Email Notifications', 'V_RadMenu'); return false;", vbCrLf & Space(68) & "Email Notifications" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(56)))
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildPreferencesTemplateItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf BuildPreferencesTemplate))
            item.Width = New WebControls.Unit(260.0, WebControls.UnitType.Pixel)
            item.Value = "PreferencesTemplate"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildPreferencesSubItems(items As RadMenuItemCollection)
            items.Add(BuildPreferencesTemplateItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildPreferencesMenuItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.Value = "Preferences"
            item.GroupSettings.OffsetY = -11
            item.GroupSettings.OffsetX = 1
            item.Width = New WebControls.Unit(36.0, WebControls.UnitType.Pixel)
            item.Height = New WebControls.Unit(42.0, WebControls.UnitType.Pixel)
            item.ImageUrl = "/images/white-preferences-16.png"
            CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
            CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;")
            BuildPreferencesGroupSettings(item.GroupSettings)
            BuildPreferencesSubItems(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildPreferencesMenuItems(items As RadMenuItemCollection)
            items.Add(BuildPreferencesMenuItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadMenu6() As RadMenu
            Dim menu As New RadMenu()
            RadMenu6 = menu
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu6"
            menu.EnableEmbeddedSkins = False
            menu.Skin = "MetroTouch"
            menu.ExpandAnimation.Type = AnimationType.None
            menu.ExpandDelay = 150
            menu.CollapseAnimation.Type = AnimationType.None
            menu.CollapseDelay = 150
            menu.Flow = ItemFlow.Horizontal
            menu.EnableImagePreloading = True
            menu.ClickToOpen = False
            CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
            BuildPreferencesMenuItems(menu.Items)
            Return menu
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPopOutMenu_Preferences() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PopOutMenu_Preferences = div
            div.ID = "PopOutMenu_Preferences"
            CType(div, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(36)))
            parser.AddParsedSubObject(BuildRadMenu6())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildHelpGroupSettings(groupSettings As RadMenuItemGroupSettings)
            groupSettings.ExpandDirection = ExpandDirection.Right
        End Sub

        <DebuggerNonUserCode()>
        Private Sub BuildHelpTemplate(container As Control)
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71085, 538, True))
            parser.AddParsedSubObject(BuildMenuLinkButton("BrowserExtensionManualButton2", "navMenuItemClicked('Browser Extension Manual', 'V_RadMenu');return false;", vbCrLf & Space(68) & "Browser Extension Manual" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("GuidedTourButton2", "navMenuItemClicked('Guided Tour', 'V_RadMenu');return false;", vbCrLf & Space(68) & "Guided Tour" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("MobileClientManualButton2", "navMenuItemClicked('Mobile Client Manual', 'V_RadMenu');return false;", vbCrLf & Space(68) & "Mobile Client Manual" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("OnlineHelpButton2", "navMenuItemClicked('Online Help', 'V_RadMenu');return false;", vbCrLf & Space(68) & "Online Help" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("ResetPortalButton2", "navMenuItemClicked('Password Reset Portal User Manual', 'V_RadMenu');return false;", vbCrLf & Space(68) & "Password Reset Portal User Manual" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("RemoteSiteAgentButton2", "navMenuItemClicked('Remote Site Agent Manual', 'V_RadMenu');return false;", vbCrLf & Space(68) & "Remote Site Agent Manual" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("SecurityAdminManualButton2", "navMenuItemClicked('Security Administrators Manual', 'V_RadMenu');return false;", vbCrLf & Space(68) & "Security Administrators Manual" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("UserManualButton2", "navMenuItemClicked('User Manual', 'V_RadMenu');return false;", vbCrLf & Space(68) & "User Manual" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(120) & vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("WebAPIDocumentationButton2", "navMenuItemClicked('Web API Documentation', 'V_RadMenu');return false;", vbCrLf & Space(68) & "Web API Documentation" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(60) & vbCrLf & Space(64)))
            parser.AddParsedSubObject(BuildMenuLinkButton("WhatsNewButton2", "navMenuItemClicked('Whats New', 'V_RadMenu');return false;", vbCrLf & Space(68) & "Whats New" & vbCrLf & Space(64)))
            parser.AddParsedSubObject(New LiteralControl(Space(64) & vbCrLf & Space(56)))
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildHelpTemplateItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf BuildHelpTemplate))
            item.Width = New WebControls.Unit(260.0, WebControls.UnitType.Pixel)
            item.Value = "HelpTemplate"
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildHelpSubItems(items As RadMenuItemCollection)
            items.Add(BuildHelpTemplateItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildHelpMenuItem() As RadMenuItem
            Dim item As New RadMenuItem()
            item.ApplyStyleSheetSkin(Me)
            item.Value = "Help"
            item.GroupSettings.OffsetY = -11
            item.GroupSettings.OffsetX = 1
            item.Width = New WebControls.Unit(36.0, WebControls.UnitType.Pixel)
            item.Height = New WebControls.Unit(42.0, WebControls.UnitType.Pixel)
            item.ImageUrl = "/images/white-help-16.png"
            CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
            CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('User Manual', 'V_RadMenu');return false;")
            BuildHelpGroupSettings(item.GroupSettings)
            BuildHelpSubItems(item.Items)
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildHelpMenuItems(items As RadMenuItemCollection)
            items.Add(BuildHelpMenuItem())
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildRadMenu8() As RadMenu
            Dim menu As New RadMenu()
            RadMenu8 = menu
            menu.ApplyStyleSheetSkin(Me)
            menu.ID = "RadMenu8"
            menu.EnableEmbeddedSkins = False
            menu.Skin = "MetroTouch"
            menu.ExpandAnimation.Type = AnimationType.None
            menu.ExpandDelay = 150
            menu.CollapseAnimation.Type = AnimationType.None
            menu.CollapseDelay = 150
            menu.Flow = ItemFlow.Horizontal
            menu.EnableImagePreloading = True
            menu.ClickToOpen = False
            CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
            BuildHelpMenuItems(menu.Items)
            Return menu
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPopOutMenu_Help() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PopOutMenu_Help = div
            div.ID = "PopOutMenu_Help"
            CType(div, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(36)))
            parser.AddParsedSubObject(BuildRadMenu8())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(32)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildVerticalMenu() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            VerticalMenu = div
            div.ID = "VerticalMenu"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 36px; background-color: #35373d; height: 100%; float: left; overflow-y: auto; overflow-x: hidden;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(32)))
            parser.AddParsedSubObject(BuildPopOutMenu_Passwords())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(27) & vbCrLf & Space(32)))
            parser.AddParsedSubObject(BuildPopOutMenu_Tools())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(63) & vbCrLf & Space(32)))
            parser.AddParsedSubObject(BuildPopOutMenu_Reports())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(62) & vbCrLf & Space(32)))
            parser.AddParsedSubObject(BuildPopOutMenu_Preferences())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(32)))
            parser.AddParsedSubObject(BuildPopOutMenu_Help())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(28)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildShellFrame() As HtmlGenericControl
            Dim frame As New HtmlGenericControl("iframe")
            shell_frame = frame
            frame.ID = "shell_frame"
            CType(frame, IAttributeAccessor).SetAttribute("name", "shell_frame")
            CType(frame, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%; border: none;")
            Return frame
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildIframeDiv() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            iframeDiv = div
            div.ID = "iframeDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "margin-left:36px; height: 100%; border-left: 1px solid #4a4b51;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(31)))
            parser.AddParsedSubObject(BuildShellFrame())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(28)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildContent() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            content = div
            div.ID = "content"
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(28)))
            parser.AddParsedSubObject(BuildVerticalMenu())
            parser.AddParsedSubObject(New LiteralControl(" <!-- End Of VerticalMenu -->" & vbCrLf & Space(28) & vbCrLf & Space(28)))
            parser.AddParsedSubObject(BuildIframeDiv())
            parser.AddParsedSubObject(New LiteralControl(Space(5) & vbCrLf & Space(24)))
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock2() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock2 = codeBlock
            codeBlock.ID = "RadCodeBlock2"
            Dim parser As IParserAccessor = codeBlock
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(16) & "<div style=""height: 100%;"">" & vbCrLf & Space(20)))
            parser.AddParsedSubObject(BuildWrapper())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(48) & vbCrLf & Space(24) & "<!-- Content -->" & vbCrLf & Space(24)))
            parser.AddParsedSubObject(BuildContent())
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(71623, 520, True))
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildClearAllButton() As WebControls.LinkButton
            Dim button As New WebControls.LinkButton()
            ClearAllButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ClearAllButton"
            button.Text = "Clear All"
            button.CausesValidation = False
            button.OnClientClick = "dismissNotificationClicked('0'); return false;"
            CType(button, IAttributeAccessor).SetAttribute("style", "color: #ffffff;")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildNotificationImage() As WebControls.Image
            Dim image As New WebControls.Image()
            image.TemplateControl = Me
            image.ApplyStyleSheetSkin(Me)
            image.ID = "NotificationImage"
            image.BorderWidth = New WebControls.Unit(0.0, WebControls.UnitType.Pixel)
            CType(image, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; width: 16px; height: 16px; margin-right: 7px;")
            AddHandler image.DataBinding, AddressOf Me.BindNotificationImage
            Return image
        End Function

        Public Sub BindNotificationImage(sender As Object, e As EventArgs)
            Dim target As WebControls.Image = CType(sender, WebControls.Image)
            target.ImageUrl = Me.Eval("NotificationImage").ToString()
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildNotificationText() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & Space(36) & "</td>" & vbCrLf & Space(36) & "<td class=""Notifications"" style=""width: 100%;"">" & vbCrLf & Space(40))
            literal.SetStaticString(1, vbCrLf & Space(40) & "&nbsp;" & vbCrLf & Space(40))
            AddHandler literal.DataBinding, AddressOf Me.BindNotificationText
            Return literal
        End Function

        Public Sub BindNotificationText(sender As Object, e As EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            target.SetDataBoundString(0, Convert.ToString(Me.Eval("Notification"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildNotificationAction() As WebControls.LinkButton
            Dim button As New WebControls.LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "NotificationAction"
            button.Text = "Click to Action"
            button.CausesValidation = False
            CType(button, IAttributeAccessor).SetAttribute("style", "color: #ffffff; text-decoration: underline;")
            AddHandler button.DataBinding, AddressOf Me.BindNotificationAction
            Return button
        End Function

        Public Sub BindNotificationAction(sender As Object, e As EventArgs)
            Dim target As WebControls.LinkButton = CType(sender, WebControls.LinkButton)
            target.OnClientClick = Convert.ToString("return processNotificationAction(""" + Me.Eval("NotificationType") + """); return false", CultureInfo.CurrentCulture)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildClearNotificationButton() As WebControls.ImageButton
            Dim button As New WebControls.ImageButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ClearNotificationButton"
            button.BorderWidth = New WebControls.Unit(0.0, WebControls.UnitType.Pixel)
            button.CausesValidation = False
            button.ImageUrl = "/images/white-close-16.png"
            button.Width = New WebControls.Unit(10.0, WebControls.UnitType.Pixel)
            button.Height = New WebControls.Unit(10.0, WebControls.UnitType.Pixel)
            CType(button, IAttributeAccessor).SetAttribute("Style", "border: none;")
            CType(button, IAttributeAccessor).SetAttribute("title", "Click to clear notification")
            AddHandler button.DataBinding, AddressOf Me.BindClearNotificationButton
            Return button
        End Function

        Public Sub BindClearNotificationButton(sender As Object, e As EventArgs)
            Dim target As WebControls.ImageButton = CType(sender, WebControls.ImageButton)
            target.OnClientClick = Me.Eval("NotificationID", "dismissNotificationClicked({0}); return false;")
        End Sub

        <DebuggerNonUserCode()>
        Private Sub BuildNotificationItemTemplate(container As Control)
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72143, 317, True))
            parser.AddParsedSubObject(BuildNotificationImage())
            parser.AddParsedSubObject(BuildNotificationText())
            parser.AddParsedSubObject(BuildNotificationAction())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(36) & "</td>" & vbCrLf & Space(36) & "<td class=""Notifications"" style=""width: 20px;"">" & vbCrLf & Space(40)))
            parser.AddParsedSubObject(BuildClearNotificationButton())
            parser.AddParsedSubObject(New LiteralControl(Space(40) & vbCrLf & Space(36) & "</td>" & vbCrLf & Space(32) & "</tr>" & vbCrLf & Space(28) & "</table>" & vbCrLf & Space(28) & "</div>" & vbCrLf & Space(28) & vbCrLf & Space(24)))
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildNotificationsListView() As RadListView
            Dim listView As New RadListView()
            NotificationsListView = listView
            listView.ApplyStyleSheetSkin(Me)
            listView.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf BuildNotificationItemTemplate), Nothing)
            listView.ID = "NotificationsListView"
            listView.RenderMode = Telerik.Web.UI.RenderMode.Native
            listView.AllowPaging = False
            CType(listView, IAttributeAccessor).SetAttribute("Style", "color: #ffffff;")
            Return listView
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildNotificationPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            NotificationPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "NotificationPanel"
            panel.Width = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
            panel.Height = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(72460, 480, True))
            parser.AddParsedSubObject(BuildClearAllButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(24) & "</div>" & vbTab & vbTab & vbTab & Space(12) & vbCrLf & vbTab & vbTab & Space(12) & "</header>" & vbCrLf & Space(20) & vbCrLf & vbTab & vbTab & vbTab & Space(8) & "<div class=""cd-panel-content"">" & vbCrLf & vbTab & vbTab & vbTab & vbTab & Space(8)))
            parser.AddParsedSubObject(BuildNotificationsListView())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbTab & vbTab & vbTab & Space(8) & "</div> <!-- cd-panel-content -->" & vbCrLf & vbTab & vbTab & Space(8) & "</div> <!-- cd-panel-container -->" & vbCrLf & vbTab & Space(8) & "</div> <!-- cd-panel -->" & vbCrLf & Space(13)))
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordGeneratorEnabled() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            PasswordGeneratorEnabled = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "PasswordGeneratorEnabled"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildHostsEnabled() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            HostsEnabled = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "HostsEnabled"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildAdministrationEnabled() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            AdministrationEnabled = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "AdministrationEnabled"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPasswordstateBrowserExtensionURL() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            PasswordstateBrowserExtensionURL = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "PasswordstateBrowserExtensionURL"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildNotificationID() As WebControls.TextBox
            Dim textBox As New WebControls.TextBox()
            NotificationID = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "NotificationID"
            CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildHfldUniqueTabGuid() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hfldUniqueTabGuid = hidden
            hidden.ID = "hfldUniqueTabGuid"
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            Return hidden
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildProcessClearNotificationsButton() As WebControls.LinkButton
            Dim button As New WebControls.LinkButton()
            ProcessClearNotificationsButton = button
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ProcessClearNotificationsButton"
            CType(button, IAttributeAccessor).SetAttribute("style", "display: none;")
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildPopUpMessage() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            PopUpMessage = div
            div.ID = "PopUpMessage"
            CType(div, IAttributeAccessor).SetAttribute("class", "popupmessage")
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildRadCodeBlock4() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            RadCodeBlock4 = codeBlock
            codeBlock.ID = "RadCodeBlock4"
            codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf RenderRadCodeBlock4))
            Return codeBlock
        End Function

        Private Sub RenderRadCodeBlock4(writer As HtmlTextWriter, parameterContainer As Control)
            writer.Write(vbCrLf & Space(9) & "<script type=""text/javascript"">" & vbCrLf & Space(19) & vbCrLf & Space(13) & "var BaseColor = '';" & vbCrLf & Space(13) & "var UserBaseColor = '")
            writer.Write(Session("UserBaseColor"))
            writer.Write("';" & vbCrLf & Space(13) & "if (UserBaseColor == '') {" & vbCrLf & Space(17) & "BaseColor = '")
            writer.Write(Session("BaseColor"))
            Me.WriteUTF8ResourceString(writer, 72940, 750, True)
            If Session("UserID") <> "Passwordstate\EmergencyAccess" Then
                writer.Write(vbCrLf & Space(16) & "var PreferencesHidden = '")
                writer.Write(Session("PreferencesHidden"))
                Me.WriteUTF8ResourceString(writer, 73690, 828, True)
            End If
            Me.WriteUTF8ResourceString(writer, 74518, 988, True)
        End Sub

        <DebuggerNonUserCode()>
        Private Function BuildForm1() As HtmlForm
            Dim form As New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = form
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(4)))
            parser.AddParsedSubObject(BuildRadScriptManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(4) & "<!-- Do not remove z-index. Required so the RadMenu does not show when RadWindowManager is called on default.aspx - otherwise RadMenu will be visible, and shouldn't be with the modal setting -->" & vbCrLf & Space(4)))
            parser.AddParsedSubObject(BuildPopupWindow())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(4)))
            parser.AddParsedSubObject(BuildRadAjaxManager1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(12)))
            parser.AddParsedSubObject(BuildRadCodeBlock2())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(12) & vbCrLf & Space(9)))
            parser.AddParsedSubObject(BuildNotificationPanel())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & Space(13) & "<!-- Beginning of Hidden Fields -->" & vbCrLf & Space(12)))
            parser.AddParsedSubObject(BuildPasswordGeneratorEnabled())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(12)))
            parser.AddParsedSubObject(BuildHostsEnabled())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(12)))
            parser.AddParsedSubObject(BuildAdministrationEnabled())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(12)))
            parser.AddParsedSubObject(BuildPasswordstateBrowserExtensionURL())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(12)))
            parser.AddParsedSubObject(BuildNotificationID())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(12)))
            parser.AddParsedSubObject(BuildHfldUniqueTabGuid())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(12)))
            parser.AddParsedSubObject(BuildProcessClearNotificationsButton())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(12) & "<!-- End Of Hidden Password Fields -->" & vbCrLf & vbCrLf & Space(12)))
            parser.AddParsedSubObject(BuildPopUpMessage())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(11) & vbCrLf & Space(8) & "<script src=""App_JScript/SlideInPanel/main.js""></script> <!-- Resource jQuery -->" & vbCrLf & vbCrLf & Space(8)))
            parser.AddParsedSubObject(BuildRadCodeBlock4())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(8)))
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Function BuildTrackCodeUsage3() As RadCodeBlock
            Dim codeBlock As New RadCodeBlock()
            TrackCodeUsage3 = codeBlock
            codeBlock.ID = "TrackCodeUsage3"
            Return codeBlock
        End Function

        <DebuggerNonUserCode()>
        Private Sub BuildControlTree(pageControl As default_aspx)
            pageControl.ViewStateEncryptionMode = ViewStateEncryptionMode.Always
            Me.InitializeCulture()
            Dim parser As IParserAccessor = pageControl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf & Space(4)))
            parser.AddParsedSubObject(BuildHead1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(4) & "<body class=""BaseColor"">" & vbCrLf & Space(4)))
            parser.AddParsedSubObject(BuildForm1())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(8)))
            parser.AddParsedSubObject(BuildTrackCodeUsage3())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & Space(4) & "</body>" & vbCrLf & "</html>" & vbCrLf))
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(stringResource, 0)
            BuildControlTree(Me)
            Me.AddWrappedFileDependencies(fileDependencies)
            Me.Request.ValidateInput()
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1308450591
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(context As HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
