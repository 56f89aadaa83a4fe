' Stand-in for the commercial Telerik.Web.UI controls, which no package registry here serves.
' It holds only the members the portal page calls and renders them as plain HTML: RadMenu as
' nested lists whose child groups pop out on hover through CSS, RadCodeBlock as a plain
' container and RadListView as one naming container per bound data row.
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace Telerik.Web.UI

Public Enum AnimationType
    None
End Enum

Public Enum ItemFlow
    Vertical
    Horizontal
End Enum

Public Enum ExpandDirection
    Auto
    Right
End Enum

Public Class AnimationSettings
    Public Property Type As AnimationType
End Class

Public Class RadMenuItemGroupSettings
    Public Property OffsetX As Integer
    Public Property OffsetY As Integer
    ''' <summary>
    ''' ExpandDirection is never read in this stub, which always places a group against the item's
    ''' right edge. In Telerik's RadMenu it picks the side the group opens toward.
    ''' </summary>
    Public Property ExpandDirection As ExpandDirection
End Class

' Items live in the owner's Controls too, so the controls of their templates join the page tree.
Public Class RadMenuItemCollection
    Inherits List(Of RadMenuItem)

    Private ReadOnly owner As Control

    Public Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub

    Public Shadows Sub Add(ByVal item As RadMenuItem)
        MyBase.Add(item)
        owner.Controls.Add(item)
    End Sub

    Friend Sub RenderGroup(ByVal writer As HtmlTextWriter, ByVal cssClass As String)
        writer.AddAttribute(HtmlTextWriterAttribute.Class, cssClass)
        writer.RenderBeginTag(HtmlTextWriterTag.Ul)
        For Each item As RadMenuItem In Me
            item.RenderControl(writer)
        Next
        writer.RenderEndTag()
    End Sub
End Class

Public Class RadMenu
    Inherits WebControl

    Private menuItems As RadMenuItemCollection

    Public Property Skin As String
    Public Property EnableEmbeddedSkins As Boolean = True
    Public ReadOnly Property ExpandAnimation As New AnimationSettings()
    Public ReadOnly Property CollapseAnimation As New AnimationSettings()
    ''' <summary>
    ''' ExpandDelay and CollapseDelay are only stored in this stub. Telerik's RadMenu waits that
    ''' many milliseconds before opening or closing a group, while here groups show and hide at once
    ''' through the CSS hover rule.
    ''' </summary>
    Public Property ExpandDelay As Integer
    Public Property CollapseDelay As Integer
    Public Property Flow As ItemFlow
    Public Property EnableImagePreloading As Boolean
    Public Property ClickToOpen As Boolean

    Public ReadOnly Property Items As RadMenuItemCollection
        Get
            If menuItems Is Nothing Then menuItems = New RadMenuItemCollection(Me)
            Return menuItems
        End Get
    End Property

    ' The first menu of a page also writes the rules that show a group while its item is hovered.
    Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        If Page IsNot Nothing AndAlso Page.Items("RadMenuStyle") Is Nothing Then
            Page.Items("RadMenuStyle") = True
            writer.Write("<style>.RadMenu ul{list-style:none;margin:0;padding:0}.RadMenu li{position:relative}" &
                ".RadMenu .rmSlide{display:none;position:absolute;left:100%;top:0}" &
                ".RadMenu.rmHover li:hover>.rmSlide{display:block}.RadMenu.rmClosed .rmSlide{display:none!important}</style>")
        End If
        writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID)
        ' With ClickToOpen set, the rmHover class is left off and this stub adds no click script,
        ' so child groups never open. Telerik's RadMenu opens them on click.
        writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadMenu RadMenu_" & Skin & If(ClickToOpen, "", " rmHover"))
        writer.AddAttribute(HtmlTextWriterAttribute.Style, Attributes("style"))
        writer.RenderBeginTag(HtmlTextWriterTag.Div)
        Items.RenderGroup(writer, "rmRootGroup rm" & Flow.ToString())
        writer.RenderEndTag()
    End Sub
End Class

Public Class RadMenuItem
    Inherits WebControl

    Private childItems As RadMenuItemCollection

    Public Property Value As String
    Public Property ImageUrl As String
    Public Property ItemTemplate As ITemplate
    Public ReadOnly Property GroupSettings As New RadMenuItemGroupSettings()

    Public ReadOnly Property Items As RadMenuItemCollection
        Get
            If childItems Is Nothing Then childItems = New RadMenuItemCollection(Me)
            Return childItems
        End Get
    End Property

    Protected Overrides Sub CreateChildControls()
        If ItemTemplate IsNot Nothing Then ItemTemplate.InstantiateIn(Me)
    End Sub

    ' A template item renders its template; any other item renders a link holding its image, with
    ' the attributes it was given, followed by its child group offset by GroupSettings.
    Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmItem")
        If Not Width.IsEmpty Then writer.AddStyleAttribute(HtmlTextWriterStyle.Width, Width.ToString())
        writer.RenderBeginTag(HtmlTextWriterTag.Li)
        If ItemTemplate IsNot Nothing Then
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmTemplate")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            For Each child As Control In Controls
                If Not TypeOf child Is RadMenuItem Then child.RenderControl(writer)
            Next
            writer.RenderEndTag()
        Else
            writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmLink")
            For Each key As String In Attributes.Keys
                If Not key.Equals("style", StringComparison.OrdinalIgnoreCase) Then writer.AddAttribute(key, Attributes(key))
            Next
            writer.AddAttribute(HtmlTextWriterAttribute.Style, "display: block; height: " & Height.ToString() & "; " & Attributes("style"))
            writer.RenderBeginTag(HtmlTextWriterTag.A)
            If Not String.IsNullOrEmpty(ImageUrl) Then
                writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(ImageUrl))
                writer.AddAttribute(HtmlTextWriterAttribute.Alt, Value)
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmLeftImage")
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            End If
            writer.RenderEndTag()
        End If
        If Items.Count > 0 Then
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rmSlide")
            writer.AddStyleAttribute(HtmlTextWriterStyle.MarginLeft, GroupSettings.OffsetX & "px")
            writer.AddStyleAttribute(HtmlTextWriterStyle.MarginTop, GroupSettings.OffsetY & "px")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            Items.RenderGroup(writer, "rmGroup")
            writer.RenderEndTag()
        End If
        writer.RenderEndTag()
    End Sub
End Class

Public Class RadCodeBlock
    Inherits Control
End Class

Public Class RadListViewDataItem
    Inherits Control
    Implements INamingContainer, IDataItemContainer

    Private ReadOnly item As Object
    Private ReadOnly index As Integer

    Public Sub New(ByVal dataItem As Object, ByVal dataItemIndex As Integer)
        item = dataItem
        index = dataItemIndex
    End Sub

    Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
        Get
            Return item
        End Get
    End Property

    Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
        Get
            Return index
        End Get
    End Property

    Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
        Get
            Return index
        End Get
    End Property
End Class

Public Class RadListView
    Inherits Control
    Implements INamingContainer

    <TemplateContainer(GetType(RadListViewDataItem))>
    Public Property ItemTemplate As ITemplate
    Public Property DataSource As Object

    ' Each row gets its own item, added to the tree before it is bound so Eval finds its data.
    Public Overrides Sub DataBind()
        OnDataBinding(EventArgs.Empty)
        Controls.Clear()
        Dim index As Integer = 0
        For Each row As Object In DirectCast(DataSource, IEnumerable)
            Dim item As New RadListViewDataItem(row, index)
            ItemTemplate.InstantiateIn(item)
            Controls.Add(item)
            item.DataBind()
            index += 1
        Next
    End Sub
End Class

End Namespace
