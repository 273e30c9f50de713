<%@ Page Language="VB" AutoEventWireup="false" CodeFile="Default.aspx.vb" Inherits="_default" ViewStateEncryptionMode="Always" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
    <head id="Head1" runat="server">

    <link rel="shortcut icon" type="image/x-icon" href="~/images/favicon.ico" />
    <link href="~/App_Themes/stylesheet-8000.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/Menu.MetroTouch.css" rel="stylesheet" type="text/css" />
    <link href="~/App_Themes/homepage-8215.css" rel="stylesheet" type="text/css" />

    <link rel="stylesheet" href="~/App_Themes/SlideInPanel/style.css"> <!-- Resource style -->
	    <script src="/App_JScript/SlideInPanel/modernizr.js"></script> <!-- Modernizr -->
        <title></title>

    <asp:Literal ID="litHead" runat="server"></asp:Literal>

    <telerik:RadCodeBlock ID="TrackCodeUsage1" runat="server"></telerik:RadCodeBlock> 
    <telerik:RadCodeBlock ID="RadCodeBlock1" runat="server">
        <script type="text/javascript">
        function HOMEPAGE_PageLoaded() {

            var BuildNo = '<%= Session("BuildNo") %>';
            var ProposedBuildNo = '<%= Session("ProposedBuildNo") %>';
            if (parseInt(BuildNo) > parseInt(ProposedBuildNo)) {
                var PassiveNode = '<%= Session("PassiveNode") %>';
                var tabStrip = $find("<%= RadTabStrip1.ClientID %>");
                tabStrip.get_tabs().getTab(0).disable();
                tabStrip.get_tabs().getTab(2).disable();
            }

            var MenuPinned = '<%= Session("MenuPinned") %>';
            if (MenuPinned == 'True') {
                ShowHideNavMenu('1');
            }

            var PolicyAlertOption = '<%= Session("PolicyAlertOption") %>';
            var UAPAccepted = '<%= Session("UAPAccepted") %>';
            var UAPReadForActiveSession = '<%= Session("PolicyReadForActiveSession") %>';
            var intHandshakeRequestID = '<%= System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")) %>';

            var viewPasswordLink = '<%= Server.HtmlEncode(Request.QueryString("ViewPassword")) %>';
            var viewPasswordListLink = '<%= Server.HtmlEncode(Request.QueryString("ViewPasswordList")) %>';
            var viewFolderLink = '<%= Server.HtmlEncode(Request.QueryString("ViewFolder")) %>';
            var viewHostFolderLink = '<%= Server.HtmlEncode(Request.QueryString("ViewHostFolder")) %>';
            var viewHostLink = '<%= Server.HtmlEncode(Request.QueryString("ViewHost")) %>';

            processPopupLinksFromEmail(viewPasswordLink, viewPasswordListLink, viewFolderLink, viewHostFolderLink, viewHostLink);

            setTimeout(function () { processFrameLoadingFromClient('<%= System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString.ToString()) %>') }, 600);

            var activeTab = $('#<%= RadTabStrip1.ClientID %> .rtsSelected').text();

            var AutoClearClipboard = '<%= Session("AutoClearClipboard") %>';
            if (AutoClearClipboard == 'True') {
                setTimeout('autoPurgeClipboard_Timeout()', 200000);
            }

            clickFirstTreeNodeWhenTimeIsAvail();
            createLazyLoadSearchBox();

            var searchBoxElement = $('#<%= Searchbox.ClientID %>')[0];
            if (searchBoxElement != undefined) {
                var input = searchBoxElement.children[0].children[0].children[0];
                input.focus();
            }

            prepareNonIEClipboardCopy();

            processNavigationMenuDropDown();
            
            if ($.cookie('MenuPinned') == undefined) {
                $.cookie('MenuPinned', 'MenuUnPinned', { path: '/', expires: 30 });
            }
        }

        function OnClientTabSelected(TabNumber, tab) {
            processTabSelection(TabNumber, '<%= RadTabStrip1.ClientID %>');
        }

        function prepareNonIEClipboardCopy() {
            ClipboardJS.isSupported();

            var clipboard = new Clipboard('.ClearClipboardButton-text');
            clipboard.on('success', function (e) {
                e.clearSelection();
                clearPasswordsInNonIEClipboard();
            });
        }

        function clearPasswordsInNonIEClipboard() {
            showClearNonIEClipboard();
        }

        function searchPasswordOrHost(ctrl, args) {
            setTimeout('performHighlight();', 50);
            var SearchboxValue = getSearchBoxValue();

            if ((SearchboxValue.toUpperCase().substring(0, 2) == 'P ' && SearchboxValue.substring(2, 255) != '') || (SearchboxValue.toUpperCase().substring(0, 2) == 'H ' && SearchboxValue.substring(2, 255) != '')) {
                if (SearchboxValue.toUpperCase().substring(0, 2) == 'P ') {
                    SearchboxValue = SearchboxValue.substring(2, 255);
                    setTimeout("window.dispatchEvent(new CustomEvent('Password_SearchEvent', { detail: 'searchPhrase=" + SearchboxValue + "' }))", 500);
                }
                else if (SearchboxValue.toUpperCase().substring(0, 2) == 'H ') {
                    SearchboxValue = SearchboxValue.substring(2, 255);
                    setTimeout("window.dispatchEvent(new CustomEvent('Host_SearchEvent', { detail: 'hostIPAddress=" + SearchboxValue + "' }))", 500);
                }
            }
        }

        function getSearchBoxValue() {
            var mySearchBox = $find("<%= Searchbox.ClientID %>");
            var SearchboxValue = mySearchBox.get_text();
            return SearchboxValue;
        }

        function clearSearchPhrase() {
            var mySearchBox = $find("<%= Searchbox.ClientID %>");
            mySearchBox.get_inputElement().value = ""
        }

        function navToHostRemoteSessionLauncher(HostName) {
            var mySearchBox = $find("<%= Searchbox.ClientID %>");
            var SearchboxValue = mySearchBox.get_text();
            var tabStrip = $find("<%= RadTabStrip1.ClientID %>");
            var selectedTab = tabStrip.get_selectedTab().get_text();
            var searchSuffix = 'False';
            var HostsTabPermissions = '<%= Session("HostsTabPermissions") %>';

            var intHandshakeRequestID = '<%= System.Web.HttpUtility.JavaScriptStringEncode(Request.QueryString("HandshakeRequestID")) %>';
            var outstandingHandshakeRequests = '<%= QueryHandshakeRequests() %>';
        }

        var UserID = '<%= System.Web.HttpUtility.HtmlEncode(Session("UserID").Replace("\", "-")) %>';

        var API_Url = '/Passwordstate_WebAPI';
        API_Url += '/Hosts/Host/Permission/' + UserID + '/all/1';

        var PasswordGeneratorAPIKey = '<%= Session("PasswordGeneratorAPIKey") %>';

        $.getJSON(API_Url, function (data) {
            $.each(data, function (index, element) {
                var mySearchBox = $find("<%= Searchbox.ClientID %>");
            });
        });

        </script>
    </telerik:RadCodeBlock>
    <telerik:RadCodeBlock ID="TrackCodeUsage2" runat="server">
    </telerik:RadCodeBlock>
    </head>
    <body class="BaseColor">
    <form id="form1" runat="server">
    <telerik:RadScriptManager ID="RadScriptManager1" runat="server" AsyncPostBackTimeout="3600"></telerik:RadScriptManager>
    <!-- Do not remove z-index. Required so the RadMenu does not show when RadWindowManager is called on default.aspx - otherwise RadMenu will be visible, and shouldn't be with the modal setting -->
    <telerik:RadWindowManager ID="PopupWindow" runat="server" Skin="Metro" Width="400px" Height="200px" VisibleStatusbar="false" Modal="true" Behaviors="Resize, Move" VisibleTitlebar="true" AutoSizeBehaviors="WidthProportional, HeightProportional" ShowContentDuringLoad="false" ReloadOnShow="false" VisibleOnPageLoad="false" DestroyOnClose="true" KeepInScreenBounds="true" OnClientClose="OnClientCloseHandler" OnClientDragStart="WindowDragStart" style="z-index: 7002 !important;">
    </telerik:RadWindowManager>
    <telerik:RadAjaxManager ID="RadAjaxManager1" runat="server" AsyncPostBackTimeout="3600">
        <AjaxSettings>
            <telerik:AjaxSetting AjaxControlID="PopUpMessage">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="PopUpMessage" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ClearClipboardButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="ClearClipboardButton" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="ProcessClearNotificationsButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="NotificationsButtonDiv" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="NotificationCount" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="NotificationsListView" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="Searchbox" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
            <telerik:AjaxSetting AjaxControlID="UpdateNotificationsButton">
                <UpdatedControls>
                    <telerik:AjaxUpdatedControl ControlID="NotificationsButtonDiv" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="NotificationCount" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="NotificationsListView" UpdatePanelRenderMode="Inline" />
                    <telerik:AjaxUpdatedControl ControlID="Searchbox" UpdatePanelRenderMode="Inline" />
                </UpdatedControls>
            </telerik:AjaxSetting>
        </AjaxSettings>
    </telerik:RadAjaxManager>
            <telerik:RadCodeBlock ID="RadCodeBlock2" runat="server">
                <div style="height: 100%;">
                    <div id="wrapper" runat="server">
                        <!-- Header -->

                            <table id="headerTable" runat="server" style="width: 100%; border-style: none; border-spacing: 0px !important; ">
                                <tr>
                                    <td id="logoTD" runat="server" style="width: 212px; vertical-align: middle !important;">
                                        <a href="/" title="Passwordstate Home Page">
                                            <img id="PasswordstateLogo" runat="server" src="/images/logos/passwordstate_logo.png" alt="Passwordstate Home Page" style="float: left; border-style: none; padding-right: 10px; padding-left: 5px;" />
                                        </a>                                        
                                    </td>
                                    <td id="HeaderColumn" runat="server" style="vertical-align: bottom !important;">
                                        <div id="BuildDiv" runat="server" visible="true" style="float: left; font-size: 13px; color: White;">
                                            <asp:Label ID="BuildLabel" runat="server" Text=""></asp:Label>&nbsp;
                                        </div>

                                        <div id="PassiveNodeMessage" runat="server" visible="false" style="float: left; font-size: 13px; color: White; margin-left: 7px; margin-right: 10px;">
                                            (High Availability Passive Node - Read Only)&nbsp;
                                        </div>
                                        
                                         <div id="MaintenanceModeDiv" runat="server" style="float: left; width: 150px; font-family: 'Segoe UI',Tahoma,arial,sans-serif; font-size: 13px; color: White; display:none;">(<a id="A5" runat="server" href="#" onclick="viewAdminAreaForMaintenanceMode(); return false;" title="" style="color: White; text-decoration: underline;">Maintenance Mode</a>)</div>
                                    </td>
                                    <td id="GlobalToolbarID" runat="server" style="height: 100% !important; width: 564px !important; vertical-align: middle; border: 0px; padding: 0px;">

                                        <table style="border: 0px; padding: 0px; height: 100% !important;">
                                            <tr>
                                                <td id="GlobalSearchTD" runat="server" style="vertical-align: middle; height: 100%; padding: 0px; margin: 0px; border: 0px;">
                                                     <div id="GlobalSearchDiv" runat="server" style="margin-right: 10px !important; position: relative !important; width: 284px !important;">
                                                        <telerik:RadSearchBox ID="Searchbox" runat="server" Width="280px" Filter="StartsWith" Skin="Metro" AutoPostBack="false" EnableAutoComplete="false" TabIndex="0" OnClientSearch="searchPasswordOrHost" ToolTip="Append P or H to specifically search for Passwords or Hosts" EmptyMessage="Search Passwords or Hosts ..." style="position: relative !important;">
                                                        </telerik:RadSearchBox>
                                                        <asp:ImageButton ImageUrl="~/images/spell.png" ID="SpellButton" runat="server" ToolTip="Click to spell out the password" TabIndex="101" style="-webkit-user-select: none; -khtml-user-select: none; -moz-user-select: none; -o-user-select: none; user-select: none; position: relative; z-index: 999999999; float: right; margin-top: -22px !important; margin-right: 50px !important;  display: none; " OnClientClick="SpellButtonClicked(); return false;" CausesValidation="false" ImageAlign="TextTop" />
                                                        <asp:ImageButton ImageUrl="~/images/black-clean-16.png" ID="EraseButton" runat="server" BorderWidth="0" BorderStyle="None" Width="16" Height="16" OnClientClick="EraseButtonClicked(); return false;" style="-webkit-user-select: none; -khtml-user-select: none; -moz-user-select: none; -o-user-select: none; user-select: none; position: relative; z-index: 999999999; float: right; margin-top: -22px !important; margin-right: 30px !important; display: none;" />                                             
                                                    </div>
                                                </td>

                                                <td id="PasswordGeneratorTD" runat="server" style="vertical-align: middle; height: 100%; padding: 0px; margin: 0px; border: 0px;">
                                                    <div id="PasswordGeneratorDIV" runat="server" style="width: 50px !important; height: 100%; border-left: 1px solid #9ebfd8; background: url(/images/white-calculator-16.png) no-repeat center;" onclick="GeneratePassword(); return false;">
                                                    </div>                                          
                                                </td>

                                                <td id="NotificationsTD" runat="server" style="vertical-align: middle; height: 100% !important; padding: 0px; margin: 0px; border: 0px; border-left: 1px solid #9ebfd8; ">
                                                    <a href="#0" class="cd-btn">
                                                    <div id="NotificationsButtonDiv" runat="server" style="width: 50px; height: 200px !important; background: url(/images/white-notifications-fill-16.png) no-repeat center;">
                                                        <span id="NotificationCount" runat="server" class="badge" style="position: relative !important; float: right; margin-right: 3px;"></span>
                                                    </div>  
                                                    </a>
                                                </td>

                                                <td id="UserNameTD" runat="server" style="vertical-align: middle; height: 100%; padding: 0px; margin: 0px; border: 0px;">
                                                    <div id="UserNameButtonDiv" runat="server" class="vcenter" style="height: 100%; border-left: 1px solid #9ebfd8; color: white; white-space:nowrap;" onclick="return Goto_Preferences();"> 
                                                        <img  src="/images/white-preferences-16.png" alt="" style="padding-left: 15px; padding-right: 7px; margin-top: -3px;" /><asp:Label ID="UserName" runat="server" style="padding-right: 25px;"></asp:Label>
                                                    </div>
                                                </td>

                                                <td style="vertical-align: middle; height: 100%; width: 50px !important; padding: 0px; margin: 0px; border: 0px;">
                                                    <div id="LogoutButtonDiv" runat="server" style="width: 50px; height: 100%; border-left: 1px solid #9ebfd8; background: url(/images/white-logoff-16.png) no-repeat center;" onclick="return Logout_Clicked();"></div>
                                                </td>
                                            </tr>
                                        </table> 
                                    </td>
                                </tr>
                            </table>

                            <div id="ExpandCollapseDiv" runat="server" style="height: 38px !important; width: 36px !important; background-color: #35373d; float: left; border-bottom: 1px solid #4a4b51;">
                                <a id="ShowHideMenuLink" runat="server" href="#" onclick="ShowHideVerticalMenu('0'); return false;" title="Click to expand or collapse the Navigation Menu" style="float: left; padding-top: 12px; padding-left: 10px;">
                                    <asp:Image ID="ShowHideMenuImage" runat="server" src="/images/white-menushowhide-16.png" style="width: 13px; height: 13px; border: none;" />
                                </a>   

                                <a id="PinMenuLink" runat="server" href="#" onclick="PinUnpinMenu(); return false;" title="Pin or Unpin Menu" style="float: right; padding-top: 14px; padding-right: 10px;">
                                <img id="PinnedImage" runat="server" src="/images/white-unpinned-16.png" alt="" style="float: right; border-style: none; width: 14px; height: 14px;" />
                                </a>
                            </div>

                            <div id="GreyHeaderBar" runat="server" class="greyFill" style="height: 38px !important; margin-left: 37px; border-left: 1px solid #35373d;  border-bottom: 1px solid #7e828f !important;">
                                <table style="width: 100%; border: none; border-spacing: 0px !important;">
                                    <tr>
                                        <td>
                                            <div id="NavTitle" runat="server" class="panelTitle" style="float: left; margin-left: 0px !important;">
                                               <telerik:RadTabStrip ID="RadTabStrip1" runat="server" Orientation="HorizontalTop" Width="400px" SelectedIndex="0" CausesValidation="false" OnClientTabSelected="OnClientTabSelected" Skin="Bootstrap">
                                                    <Tabs>
                                                        <telerik:RadTab Text="PASSWORDS" Selected="true" runat="server"></telerik:RadTab>
                                                        <telerik:RadTab Text="HOSTS" Font-Size="9pt" runat="server"></telerik:RadTab>
                                                        <telerik:RadTab Text="ADMINISTRATION" Font-Size="9pt" Visible="false" runat="server"></telerik:RadTab>
                                                    </Tabs>
                                               </telerik:RadTabStrip>                                               
                                            </div>

                                            <div>
                                            <asp:LinkButton ID="ClearClipboardButton" runat="server" class="ClearClipboardButton" data-clipboard-text=" " CausesValidation="false" Text="Clear Clipboard" OnClientClick="return clearNonIEClipboard();" style="display: none; float: right; margin-left: 10px; margin-right: 5px; margin-top: -5px; vertical-align: middle !important;">
                                            </asp:LinkButton>

                                              <span id="ImpersonatingUserDIV" runat="server" visible="false" style="vertical-align: middle !important;">
                                                    <asp:Image runat="server" ImageUrl="~/images/red-info-16.png" ImageAlign="TextTop" />&nbsp;Currently Impersonating - <asp:Label ID="ImpersUserName" runat="server" style=""></asp:Label>
                                                </span>
                                            </div>
                                        </td>
                                    </tr>
                                </table>
                            </div>
                        </div>
                                                
                        <!-- Content -->
                        <div id="content" runat="server">
                            <div id="VerticalMenu" runat="server" style="width: 36px; background-color: #35373d; height: 100%; float: left; overflow-y: auto; overflow-x: hidden;">

                                <div id="PopOutMenu_Passwords" runat="server" class="vMenuBackground" style="width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;">
                                    <telerik:RadMenu ID="RadMenu2" runat="server" EnableEmbeddedSkins="false" Skin="MetroTouch" Style="z-index: 10; position: absolute;" ExpandAnimation-Type="None" CollapseAnimation-Type="None" ExpandDelay="150" CollapseDelay="150" Flow="Horizontal" EnableImagePreloading="true" ClickToOpen="false">
                                        <Items>
                                            <telerik:RadMenuItem runat="server" Value="Passwords" Width="36px" Height="42px" ImageUrl="/images/nav-osc-white.png" Style="margin-left: -4px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;" onclick="navMenuItemClicked('Passwords Home', 'V_RadMenu'); return false;">
                                                <GroupSettings OffsetX="1" OffsetY="-11" ExpandDirection="Right" />
                                                <Items>
                                                    <telerik:RadMenuItem Value="PasswordsTemplate" Width="260px" runat="server">
                                                        <ItemTemplate>
                                                            <asp:LinkButton ID="PasswordHomeButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Passwords Home', 'V_RadMenu');return false;">
                                                                Passwords Home
                                                            </asp:LinkButton>

                                                            <asp:LinkButton ID="AddFolderButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Add Folder', 'V_RadMenu'); return false;">
                                                                Add Folder
                                                            </asp:LinkButton>
                                                            
                                                            <asp:LinkButton ID="NewPrivatePasswordListButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Add Private Password List', 'V_RadMenu'); return false;">
                                                                Add Private Password List
                                                            </asp:LinkButton>
                                                                                                                        
                                                            <asp:LinkButton ID="NewPasswordListButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Add Shared Password List', 'V_RadMenu'); return false;">
                                                                Add Shared Password List
                                                            </asp:LinkButton>
                                                            
                                                            <asp:LinkButton ID="BulkPermissionsButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Administer Bulk Permissions', 'V_RadMenu'); return false;">
                                                                Administer Bulk Permissions
                                                            </asp:LinkButton>
                                                            
                                                            <asp:LinkButton ID="ExpiringCalendarButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Expiring Passwords Calendar', 'V_RadMenu'); return false;">
                                                                Expiring Passwords Calendar
                                                            </asp:LinkButton>
                                                            
                                                            <asp:LinkButton ID="TemplatesButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Password List Templates', 'V_RadMenu'); return false;">
                                                                Password List Templates
                                                            </asp:LinkButton>
                                                            
                                                            <asp:LinkButton ID="RequestAccessPasswordListsButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Request Access to Password Lists', 'V_RadMenu'); return false;">
                                                                Request Access to Password Lists
                                                            </asp:LinkButton>
                                                            
                                                            <asp:LinkButton ID="RequestAccessPasswordsButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Request Access to Passwords', 'V_RadMenu'); return false;">
                                                                Request Access to Passwords
                                                            </asp:LinkButton>
                                                            
                                                            <asp:LinkButton ID="ToggleButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Toggle All Password List Visibility', 'V_RadMenu'); return false;">
                                                                Toggle All Password List Visibility
                                                            </asp:LinkButton>
                                                        </ItemTemplate>
                                                    </telerik:RadMenuItem>
                                                </Items>
                                            </telerik:RadMenuItem>
                                        </Items>
                                    </telerik:RadMenu>
                                </div>
                           
                                <div id="PopOutMenu_Tools" runat="server" class="vMenuBackground" style="width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;">
                                    <telerik:RadMenu ID="RadMenu3" runat="server" EnableEmbeddedSkins="false" Skin="MetroTouch" Style="z-index: 10; position: absolute;" ExpandAnimation-Type="None" ExpandDelay="150" CollapseAnimation-Type="None" CollapseDelay="150" Flow="Horizontal" EnableImagePreloading="true" ClickToOpen="false">
                                        <Items>
                                            <telerik:RadMenuItem runat="server" Value="Tools" Width="36px" Height="42px" ImageUrl="/images/white-tools-16.png" Style="margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;" onclick="navMenuItemClicked('Account Discovery', 'V_RadMenu');return false;">
                                                <GroupSettings OffsetX="1" OffsetY="-11" ExpandDirection="Right" />
                                                <Items>
                                                    <telerik:RadMenuItem Value="ToolsTemplate" Width="260px" runat="server">
                                                        <ItemTemplate>
                                                             <asp:LinkButton ID="DiscoveryButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Account Discovery', 'V_RadMenu'); return false;">
                                                                 Account Discovery
                                                             </asp:LinkButton>
                                                            <asp:LinkButton ID="PasswordGeneratorButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Password Generator', 'V_RadMenu');return false;">
                                                                Password Generator
                                                            </asp:LinkButton>
                                                            <asp:LinkButton ID="QueuedPasswordResetsButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Password Resets in Progress', 'V_RadMenu'); return false;">
                                                                    Password Resets in Progress
                                                             </asp:LinkButton>
                                                            <asp:LinkButton ID="SelfDestructButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Self Destruct Message', 'V_RadMenu'); return false;">
                                                                Self Destruct Message
                                                            </asp:LinkButton>
                                                        </ItemTemplate>
                                                    </telerik:RadMenuItem>
                                                </Items>
                                            </telerik:RadMenuItem>
                                        </Items>
                                    </telerik:RadMenu>
                                </div>
                                                               
                                <div id="PopOutMenu_Reports" runat="server" class="vMenuBackground" style="width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;">
                                    <telerik:RadMenu ID="RadMenu5" runat="server" EnableEmbeddedSkins="false" Skin="MetroTouch" Style="z-index: 10; position: absolute;" ExpandAnimation-Type="None" ExpandDelay="150" CollapseAnimation-Type="None" CollapseDelay="150" Flow="Horizontal" EnableImagePreloading="true" ClickToOpen="false">
                                        <Items>
                                            <telerik:RadMenuItem runat="server" Value="Reports" Width="36px" Height="42px" ImageUrl="/images/white-reporting-16.png" Style="margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;" onclick="navMenuItemClicked('Auditing', 'V_RadMenu'); return false;">
                                                <GroupSettings OffsetX="1" OffsetY="-11" ExpandDirection="Right" />
                                                <Items>
                                                    <telerik:RadMenuItem Value="ReportsTemplate" Width="260px" runat="server">
                                                        <ItemTemplate>
                                                                <asp:LinkButton ID="AuditingButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Auditing', 'V_RadMenu'); return false;">
                                                                    Auditing
                                                                </asp:LinkButton>
                                                                <asp:LinkButton ID="AuditingGraphsButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Auditing Graphs', 'V_RadMenu'); return false;">
                                                                    Auditing Graphs
                                                                </asp:LinkButton>
                                                                <asp:LinkButton ID="ScheduledReportsButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Scheduled Reports', 'V_RadMenu'); return false;">
                                                                    Scheduled Reports
                                                                </asp:LinkButton>
                                                        </ItemTemplate>
                                                    </telerik:RadMenuItem>
                                                </Items>
                                            </telerik:RadMenuItem>
                                        </Items>
                                    </telerik:RadMenu>
                                </div>
                                                              
                                <div id="PopOutMenu_Preferences" runat="server" class="vMenuBackground" style="width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;">

                                    <telerik:RadMenu ID="RadMenu6" runat="server" EnableEmbeddedSkins="false" Skin="MetroTouch" Style="z-index: 10; position: absolute;" ExpandAnimation-Type="None" ExpandDelay="150" CollapseAnimation-Type="None" CollapseDelay="150" Flow="Horizontal" EnableImagePreloading="true" ClickToOpen="false">
                                        <Items>
                                            <telerik:RadMenuItem runat="server" Value="Preferences" Width="36px" Height="42px" ImageUrl="/images/white-preferences-16.png" Style="margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;" onclick="navMenuItemClicked('Preferences', 'V_RadMenu'); return false;">
                                                <GroupSettings OffsetX="1" OffsetY="-11" ExpandDirection="Right" />
                                                <Items>
                                                    <telerik:RadMenuItem Value="PreferencesTemplate" Width="260px" runat="server">
                                                        <ItemTemplate>
                                                                <asp:LinkButton ID="PreferencesButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Preferences', 'V_RadMenu'); return false;">
                                                                    Preferences
                                                                </asp:LinkButton>
                                                                <asp:LinkButton ID="EmailNotificationsButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Email Notifications', 'V_RadMenu'); return false;">
                                                                    Email Notifications
                                                                </asp:LinkButton>
                                                        </ItemTemplate>
                                                    </telerik:RadMenuItem>
                                                </Items>
                                            </telerik:RadMenuItem>
                                        </Items>
                                    </telerik:RadMenu>
                                </div>

                                <div id="PopOutMenu_Help" runat="server" class="vMenuBackground" style="width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;">
                                    <telerik:RadMenu ID="RadMenu8" runat="server" EnableEmbeddedSkins="false" Skin="MetroTouch" Style="z-index: 10; position: absolute;" ExpandAnimation-Type="None" ExpandDelay="150" CollapseAnimation-Type="None" CollapseDelay="150" Flow="Horizontal" EnableImagePreloading="true" ClickToOpen="false">
                                        <Items>
                                            <telerik:RadMenuItem runat="server" Value="Help" Width="36px" Height="42px" ImageUrl="/images/white-help-16.png" Style="margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;" onclick="navMenuItemClicked('User Manual', 'V_RadMenu');return false;">
                                                <GroupSettings OffsetX="1" OffsetY="-11" ExpandDirection="Right" />
                                                <Items>
                                                    <telerik:RadMenuItem Value="HelpTemplate" Width="260px" runat="server">
                                                        <ItemTemplate>
                                                                <asp:LinkButton ID="BrowserExtensionManualButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Browser Extension Manual', 'V_RadMenu');return false;">
                                                                    Browser Extension Manual
                                                                </asp:LinkButton>
                                                            
                                                                <asp:LinkButton ID="GuidedTourButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Guided Tour', 'V_RadMenu');return false;">
                                                                    Guided Tour
                                                                </asp:LinkButton>
                                                            
                                                                <asp:LinkButton ID="MobileClientManualButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Mobile Client Manual', 'V_RadMenu');return false;">
                                                                    Mobile Client Manual
                                                                </asp:LinkButton>
                                                            
                                                                <asp:LinkButton ID="OnlineHelpButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Online Help', 'V_RadMenu');return false;">
                                                                    Online Help
                                                                </asp:LinkButton>
                                                            
                                                                <asp:LinkButton ID="ResetPortalButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Password Reset Portal User Manual', 'V_RadMenu');return false;">
                                                                    Password Reset Portal User Manual
                                                                </asp:LinkButton>

                                                                <asp:LinkButton ID="RemoteSiteAgentButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Remote Site Agent Manual', 'V_RadMenu');return false;">
                                                                    Remote Site Agent Manual
                                                                </asp:LinkButton>

                                                                <asp:LinkButton ID="SecurityAdminManualButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Security Administrators Manual', 'V_RadMenu');return false;">
                                                                    Security Administrators Manual
                                                                </asp:LinkButton>
                                                            
                                                                <asp:LinkButton ID="UserManualButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('User Manual', 'V_RadMenu');return false;">
                                                                    User Manual
                                                                </asp:LinkButton>
                                                                                                                        
                                                                <asp:LinkButton ID="WebAPIDocumentationButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Web API Documentation', 'V_RadMenu');return false;">
                                                                    Web API Documentation
                                                                </asp:LinkButton>
                                                            
                                                                <asp:LinkButton ID="WhatsNewButton2" runat="server" CssClass="vPopOutMenuItem" CausesValidation="false" style="display: block !important;" OnClientClick="navMenuItemClicked('Whats New', 'V_RadMenu');return false;">
                                                                    Whats New
                                                                </asp:LinkButton>                                                                
                                                        </ItemTemplate>
                                                    </telerik:RadMenuItem>
                                                </Items>
                                            </telerik:RadMenuItem>
                                        </Items>
                                    </telerik:RadMenu>
                                </div>
                            </div> <!-- End Of VerticalMenu -->
                            
                            <div id="iframeDiv" runat="server" style="margin-left:36px; height: 100%; border-left: 1px solid #4a4b51;">
                               <iframe id="shell_frame" runat="server" name="shell_frame" style="width: 100%; height: 100%; border: none;"></iframe>
                            </div>     
                        </div>
                </div>
            </telerik:RadCodeBlock>
            
         <telerik:RadAjaxPanel ID="NotificationPanel" runat="server" Width="100%" Height="100%">
             <div class="cd-panel">
                <div class="cd-panel-container">
		            <header>
                        <div>
                            <asp:LinkButton ID="ClearAllButton" runat="server" Text="Clear All" CausesValidation="false" OnClientClick="dismissNotificationClicked('0'); return false;" style="color: #ffffff;"></asp:LinkButton>
                        </div>			            
		            </header>
                    
			        <div class="cd-panel-content">
				        <telerik:RadListView ID="NotificationsListView" runat="server" RenderMode="Native" AllowPaging="false" Style="color: #ffffff;">
                            <ItemTemplate>
                            <div>
                            <table>
                                <tr>
                                    <td class="Notifications">
                                        <asp:Image ID="NotificationImage" runat="server" BorderWidth="0" ImageUrl='<%# Eval("NotificationImage").ToString() %>' style="margin-top: 3px; width: 16px; height: 16px; margin-right: 7px;" />
                                    </td>
                                    <td class="Notifications" style="width: 100%;">
                                        <%# Eval("Notification") %>
                                        &nbsp;
                                        <asp:LinkButton ID="NotificationAction" runat="server" Text="Click to Action" CausesValidation="false" OnClientClick='<%# "return processNotificationAction(""" + Eval("NotificationType") + """); return false" %>' style="color: #ffffff; text-decoration: underline;"></asp:LinkButton>
                                    </td>
                                    <td class="Notifications" style="width: 20px;">
                                        <asp:ImageButton ID="ClearNotificationButton" runat="server" BorderWidth="0" CausesValidation="false" ImageUrl="/images/white-close-16.png" Width="10" Height="10" Style="border: none;" title="Click to clear notification" OnClientClick='<%# Eval("NotificationID", "dismissNotificationClicked({0}); return false;") %>' />                                        
                                    </td>
                                </tr>
                            </table>
                            </div>
                            
                            </ItemTemplate>
                        </telerik:RadListView>
			        </div> <!-- cd-panel-content -->
		        </div> <!-- cd-panel-container -->
	        </div> <!-- cd-panel -->
             </telerik:RadAjaxPanel>

             <!-- Beginning of Hidden Fields -->
            <asp:TextBox ID="PasswordGeneratorEnabled" runat="server" style="display: none;"></asp:TextBox>
            <asp:TextBox ID="HostsEnabled" runat="server" style="display: none;"></asp:TextBox>
            <asp:TextBox ID="AdministrationEnabled" runat="server" style="display: none;"></asp:TextBox>
            <asp:TextBox ID="PasswordstateBrowserExtensionURL" runat="server" style="display: none;"></asp:TextBox>
            <asp:TextBox ID="NotificationID" runat="server" style="display: none;"></asp:TextBox>
            <input type="hidden" id="hfldUniqueTabGuid" runat="server" />
            <asp:LinkButton ID="ProcessClearNotificationsButton" runat="server" style="display: none;"></asp:LinkButton>
            <!-- End Of Hidden Password Fields -->

            <div id="PopUpMessage" runat="server" class="popupmessage"></div>
           
        <script src="App_JScript/SlideInPanel/main.js"></script> <!-- Resource jQuery -->

        <telerik:RadCodeBlock ID="RadCodeBlock4" runat="server">
         <script type="text/javascript">
                   
             var BaseColor = '';
             var UserBaseColor = '<%= Session("UserBaseColor") %>';
             if (UserBaseColor == '') {
                 BaseColor = '<%= Session("BaseColor") %>';
                 $("body").switchClass("BaseColor", BaseColor);
             }

         <%If Session("UserID") <> "Passwordstate\EmergencyAccess" Then%>
                var PreferencesHidden = '<%= Session("PreferencesHidden") %>'; 
                if (PreferencesHidden == 'True') {
                    $('#UserName').hide();
                    $('#ImpersUserName').hide();
                    $('#UserNameButtonDiv').hide();
                }   
         <%End If%>        

         function dismissNotificationClicked(NotificationID) {
             document.getElementById('NotificationID').value = NotificationID;
             __doPostBack('ProcessClearNotificationsButton', '');
         }

        </script>
    </telerik:RadCodeBlock>
        </form>
        <telerik:RadCodeBlock ID="TrackCodeUsage3" runat="server">
        </telerik:RadCodeBlock>
    </body>
</html>
