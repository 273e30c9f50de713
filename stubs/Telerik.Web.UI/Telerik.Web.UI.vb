' Stand-in for the Telerik.Web.UI control suite (UI for ASP.NET AJAX), which no registry here serves.
' Only the types and members that the home page calls, rendering plain server-side HTML;
' Telerik's client-side framework is not rebuilt, and managers keep their settings but draw nothing.

<Flags> Public Enum WindowBehaviors
    Resize = 1
    Move = 2
End Enum

<Flags> Public Enum WindowAutoSizeBehaviors
    WidthProportional = 1
    HeightProportional = 2
End Enum

Public Enum SearchBoxFilter
    StartsWith
End Enum

Public Enum TabStripOrientation
    HorizontalTop
End Enum

Public Enum AnimationType
    None
End Enum

Public Enum ItemFlow
    Horizontal
End Enum

Public Enum ExpandDirection
    Right
End Enum

Public Enum RenderMode
    Native
End Enum

Public Class RadCodeBlock
    Inherits Control
End Class

Public Class RadScriptManager
    Inherits Control
    Public Property AsyncPostBackTimeout As Integer
End Class

''' <summary>A control that keeps its settings and draws nothing.</summary>
Public MustInherit Class RadManager
    Inherits WebControl

    Protected Overrides Sub Render(writer As HtmlTextWriter)
    End Sub
End Class

Public Class RadWindowManager
    Inherits RadManager
    Public Property Skin As String
    Public Property VisibleStatusbar As Boolean
    Public Property Modal As Boolean
    Public Property Behaviors As WindowBehaviors
    Public Property VisibleTitlebar As Boolean
    Public Property AutoSizeBehaviors As WindowAutoSizeBehaviors
    Public Property ShowContentDuringLoad As Boolean
    Public Property ReloadOnShow As Boolean
    Public Property VisibleOnPageLoad As Boolean
    Public Property DestroyOnClose As Boolean
    Public Property KeepInScreenBounds As Boolean
    Public Property OnClientClose As String
    Public Property OnClientDragStart As String
End Class

Public Class AjaxUpdatedControl
    Public Property ControlID As String
    Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
End Class

Public Class AjaxUpdatedControlsCollection
    Inherits List(Of AjaxUpdatedControl)
End Class

Public Class AjaxSetting
    Public Property AjaxControlID As String
    Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()
End Class

Public Class AjaxSettingsCollection
    Inherits List(Of AjaxSetting)
End Class

Public Class RadAjaxManager
    Inherits RadManager
    Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()
End Class

Public Class RadAjaxPanel
    Inherits WebControl

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub
End Class

Public Class RadSearchBox
    Inherits WebControl
    Public Property Filter As SearchBoxFilter
    Public Property Skin As String
    Public Property EnableAutoComplete As Boolean
    Public Property OnClientSearch As String
    Public Property EmptyMessage As String

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Input)
    End Sub

    ''' <summary>
    ''' Renders as a lone input that carries EmptyMessage as its placeholder, whereas Telerik's
    ''' RadSearchBox draws a wrapper with its own input and button. Filter, EnableAutoComplete and
    ''' OnClientSearch are stored here but never applied.
    ''' </summary>
    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        MyBase.AddAttributesToRender(writer)
        writer.AddAttribute("placeholder", EmptyMessage)
    End Sub
End Class

Public Class RadTab
    Inherits WebControl
    Public Property Text As String
    Public Property Selected As Boolean
End Class

Public Class RadTabCollection
    Inherits List(Of RadTab)
End Class

Public Class RadTabStrip
    Inherits WebControl
    Public Property Orientation As TabStripOrientation
    Public Property SelectedIndex As Integer
    Public Property Skin As String
    Public Property CausesValidation As Boolean
    Public Property OnClientTabSelected As String
    Public ReadOnly Property Tabs As New RadTabCollection()

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub

    ''' <summary>
    ''' Each visible tab becomes a bare span, and a tab whose Selected is true gets the rtsSelected
    ''' class. SelectedIndex and OnClientTabSelected are never read, whereas in Telerik's
    ''' RadTabStrip SelectedIndex chooses the selected tab.
    ''' </summary>
    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        For Each tab As RadTab In Tabs
            If tab.Visible Then
                If tab.Selected Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsSelected")
                writer.RenderBeginTag(HtmlTextWriterTag.Span)
                writer.WriteEncodedText(tab.Text)
                writer.RenderEndTag()
            End If
        Next
    End Sub
End Class

Public Class AnimationSettings
    Public Property Type As AnimationType
End Class

Public Class RadMenuItemGroupSettings
    Public Property OffsetX As Integer
    Public Property OffsetY As Integer
    Public Property ExpandDirection As ExpandDirection
End Class

Public Class RadMenuItemCollection
    Inherits ControlCollection

    Public Sub New(owner As Control)
        MyBase.New(owner)
    End Sub
End Class

''' <summary>A div whose child controls, its items among them, are its Items.</summary>
Public MustInherit Class RadMenuItemOwner
    Inherits WebControl

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub

    Public ReadOnly Property Items As RadMenuItemCollection
        Get
            Return Controls
        End Get
    End Property

    Protected Overrides Function CreateControlCollection() As ControlCollection
        Return New RadMenuItemCollection(Me)
    End Function
End Class

Public Class RadMenuItem
    Inherits RadMenuItemOwner
    Public Property ItemTemplate As ITemplate
    Public Property Value As String
    Public Property ImageUrl As String
    Public ReadOnly Property GroupSettings As New RadMenuItemGroupSettings()

    Protected Overrides Sub CreateChildControls()
        If ItemTemplate IsNot Nothing Then ItemTemplate.InstantiateIn(Me)
    End Sub

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        If ImageUrl <> "" Then
            writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(ImageUrl))
            writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
            writer.RenderBeginTag(HtmlTextWriterTag.Img)
            writer.RenderEndTag()
        End If
        MyBase.RenderContents(writer)
    End Sub
End Class

Public Class RadMenu
    Inherits RadMenuItemOwner
    Public Property EnableEmbeddedSkins As Boolean
    Public Property Skin As String
    Public ReadOnly Property ExpandAnimation As New AnimationSettings()
    Public ReadOnly Property CollapseAnimation As New AnimationSettings()
    Public Property ExpandDelay As Integer
    Public Property CollapseDelay As Integer
    Public Property Flow As ItemFlow
    Public Property EnableImagePreloading As Boolean
    Public Property ClickToOpen As Boolean
End Class

Public Class RadListViewDataItem
    Inherits Control
    Implements IDataItemContainer

    Public Sub New(dataItem As Object, dataItemIndex As Integer)
        Me.DataItem = dataItem
        Me.DataItemIndex = dataItemIndex
    End Sub

    Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
    Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex

    Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
        Get
            Return DataItemIndex
        End Get
    End Property
End Class

Public Class RadListView
    Inherits WebControl
    Implements INamingContainer
    Public Property ItemTemplate As ITemplate
    Public Property DataSource As Object
    Public Property RenderMode As RenderMode
    Public Property AllowPaging As Boolean

    Public Sub New()
        MyBase.New(HtmlTextWriterTag.Div)
    End Sub

    ''' <summary>
    ''' Binds every row of DataSource, which must be IEnumerable, whatever AllowPaging says.
    ''' Telerik's RadListView shows one page at a time when AllowPaging is true.
    ''' </summary>
    Public Overrides Sub DataBind()
        Controls.Clear()
        Dim index As Integer = 0
        For Each row As Object In CType(DataSource, IEnumerable)
            Dim item As New RadListViewDataItem(row, index)
            ItemTemplate.InstantiateIn(item)
            Controls.Add(item)
            item.DataBind()
            index += 1
        Next
    End Sub
End Class
