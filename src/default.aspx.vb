' Builds the server control tree for the portal's main page layout. Each builder method creates
' one control, sets its properties and appends its children through
' IParserAccessor.AddParsedSubObject, so the order of the calls is the order in which the pieces
' render. The nesting runs from RadCodeBlock2 through the content div to the vertical menu, whose
' pop-out menus end with the help menu, and to the div holding shell_frame, followed by raw markup
' for the zero-height session-status frame. Named controls are stored in page fields as they are
' created. The notifications panel is literal HTML around the Clear All button, and each
' notification row gets its image, text and client action from Eval while its RadListView item is
' bound.
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control205(ByVal __ctrl As Control)
        Dim literal206 As LiteralControl = __BuildControl__control206()
        ' The container is used through IParserAccessor so each child is appended as if parsed
        ' from markup, keeping the literal/link sequence intact.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal206)
        Dim link207 As LinkButton = __BuildControl__control207()
        parser.AddParsedSubObject(link207)
        Dim literal209 As LiteralControl = __BuildControl__control209()
        parser.AddParsedSubObject(literal209)
        Dim link210 As LinkButton = __BuildControl__control210()
        parser.AddParsedSubObject(link210)
        Dim literal212 As LiteralControl = __BuildControl__control212()
        parser.AddParsedSubObject(literal212)
        Dim link213 As LinkButton = __BuildControl__control213()
        parser.AddParsedSubObject(link213)
        Dim literal215 As LiteralControl = __BuildControl__control215()
        parser.AddParsedSubObject(literal215)
        Dim link216 As LinkButton = __BuildControl__control216()
        parser.AddParsedSubObject(link216)
        Dim literal218 As LiteralControl = __BuildControl__control218()
        parser.AddParsedSubObject(literal218)
        Dim link219 As LinkButton = __BuildControl__control219()
        parser.AddParsedSubObject(link219)
        Dim literal221 As LiteralControl = __BuildControl__control221()
        parser.AddParsedSubObject(literal221)
        Dim link222 As LinkButton = __BuildControl__control222()
        parser.AddParsedSubObject(link222)
        Dim literal224 As LiteralControl = __BuildControl__control224()
        parser.AddParsedSubObject(literal224)
        Dim link225 As LinkButton = __BuildControl__control225()
        parser.AddParsedSubObject(link225)
        Dim literal227 As LiteralControl = __BuildControl__control227()
        parser.AddParsedSubObject(literal227)
        Dim link228 As LinkButton = __BuildControl__control228()
        parser.AddParsedSubObject(link228)
        Dim literal230 As LiteralControl = __BuildControl__control230()
        parser.AddParsedSubObject(literal230)
        Dim link231 As LinkButton = __BuildControl__control231()
        parser.AddParsedSubObject(link231)
        Dim literal233 As LiteralControl = __BuildControl__control233()
        parser.AddParsedSubObject(literal233)
        Dim link234 As LinkButton = __BuildControl__control234()
        parser.AddParsedSubObject(link234)
        Dim literal236 As LiteralControl = __BuildControl__control236()
        parser.AddParsedSubObject(literal236)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control204() As RadMenuItem
        ' The only child of the Help item; its content comes from a template instead of menu
        ' items, which lets arbitrary markup and links appear in the 260px-wide pop-out.
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        ' CompiledTemplateBuilder wraps the delegate, so __BuildControl__control205 runs each time
        ' RadMenu instantiates the template into this item's container.
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control205))
        item.Width = New Unit(260.0R, UnitType.Pixel)
        item.Value = "HelpTemplate"
        ' Hands the finished item to the page-inspector trace hook before returning it; the values
        ' in the array are passed through as given.
        __PageInspector_SetTraceData(New Object() {item, Nothing, 107866, 5999, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control203(ByVal __ctrl As RadMenuItemCollection)
        ' Adds the single template item into the Help item's Items, which becomes the group shown
        ' when Help expands.
        Dim item As RadMenuItem = __BuildControl__control204()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control201() As RadMenuItem
        ' Top-level Help entry in the vertical bar; its 36px width matches the VerticalMenu div
        ' width so the icon fills the bar without horizontal scrolling.
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = "Help"
        ' The group offsets move the expanded pop-out 11px up and 1px right of its default
        ' position next to the item.
        item.GroupSettings.OffsetY = -11
        item.GroupSettings.OffsetX = 1
        item.Width = New Unit(36.0R, UnitType.Pixel)
        item.Height = New Unit(42.0R, UnitType.Pixel)
        item.ImageUrl = "/images/white-help-16.png"
        CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        ' The onclick handler calls navMenuItemClicked and then returns false, so the browser does
        ' not go on to its default click behaviour after the client code runs.
        CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('User Manual', 'V_RadMenu');return false;")
        ' Group settings are configured before child items are added to item.Items.
        __BuildControl__control202(item.GroupSettings)
        __BuildControl__control203(item.Items)
        __PageInspector_SetTraceData(New Object() {item, Nothing, 107355, 6636, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control200(ByVal __ctrl As RadMenuItemCollection)
        Dim item As RadMenuItem = __BuildControl__control201()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu8() As RadMenu
        Dim menu As New RadMenu()
        ' The page field is assigned before any property is set, so the field and the tree refer
        ' to the same instance from the start.
        RadMenu8 = menu
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu8"
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        ' Expansion and collapse have no animation, only a 150ms delay each, so a cursor briefly
        ' passing over Help does not flash the pop-out.
        menu.ExpandAnimation.Type = AnimationType.None
        menu.ExpandDelay = 150
        menu.CollapseAnimation.Type = AnimationType.None
        menu.CollapseDelay = 150
        menu.Flow = ItemFlow.Vertical
        menu.EnableImagePreloading = True
        ' With ClickToOpen off the help group opens on hover, while a click runs the item's own
        ' onclick.
        menu.ClickToOpen = False
        ' Absolute positioning with z-index 10 lets the expanded pop-out overlay the frame beside
        ' the bar instead of being clipped inside the 36px column.
        CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        __BuildControl__control200(menu.Items)
        __PageInspector_SetTraceData(New Object() {menu, Nothing, 106966, 7131, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control237() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114097, 34, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopOutMenu_Help() As HtmlGenericControl
        ' Wrapper row for the help menu: 42px high plus 10px top padding, with a bottom border
        ' separating it from the entry above.
        Dim div As New HtmlGenericControl("div")
        PopOutMenu_Help = div
        div.ID = "PopOutMenu_Help"
        CType(div, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        Dim literal199 As LiteralControl = __BuildControl__control199()
        Dim menu As RadMenu
        Dim literal237 As LiteralControl
        Dim parser As IParserAccessor = div
        ' Children render as leading whitespace, the RadMenu, then trailing whitespace.
        parser.AddParsedSubObject(literal199)
        menu = __BuildControlRadMenu8()
        parser.AddParsedSubObject(menu)
        literal237 = __BuildControl__control237()
        parser.AddParsedSubObject(literal237)
        __PageInspector_SetTraceData(New Object() {div, Nothing, 106775, 7362, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control238() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114137, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlVerticalMenu() As HtmlGenericControl
        ' The 36px fixed-width bar floats left at full height; overflow-y auto lets the icon list
        ' scroll vertically while overflow-x hidden keeps pop-out content from widening the bar.
        Dim div As New HtmlGenericControl("div")
        VerticalMenu = div
        div.ID = "VerticalMenu"
        CType(div, IAttributeAccessor).SetAttribute("style", "width: 36px; background-color: #35373d; height: 100%; float: left; overflow-y: auto; overflow-x: hidden;")
        Dim literal101 As LiteralControl = __BuildControl__control101()
        Dim helpMenu As HtmlGenericControl
        Dim literal238 As LiteralControl
        Dim passwordsMenu As HtmlGenericControl
        Dim literal141 As LiteralControl
        Dim toolsMenu As HtmlGenericControl
        Dim literal163 As LiteralControl
        Dim reportsMenu As HtmlGenericControl
        Dim literal182 As LiteralControl
        Dim preferencesMenu As HtmlGenericControl
        Dim literal198 As LiteralControl
        Dim parser As IParserAccessor = div
        ' Build order sets top-to-bottom order in the bar: Passwords, Tools, Reports, Preferences,
        ' then Help last; the Dim order above does not matter, only the AddParsedSubObject
        ' sequence.
        parser.AddParsedSubObject(literal101)
        passwordsMenu = __BuildControlPopOutMenu_Passwords()
        parser.AddParsedSubObject(passwordsMenu)
        literal141 = __BuildControl__control141()
        parser.AddParsedSubObject(literal141)
        toolsMenu = __BuildControlPopOutMenu_Tools()
        parser.AddParsedSubObject(toolsMenu)
        literal163 = __BuildControl__control163()
        parser.AddParsedSubObject(literal163)
        reportsMenu = __BuildControlPopOutMenu_Reports()
        parser.AddParsedSubObject(reportsMenu)
        literal182 = __BuildControl__control182()
        parser.AddParsedSubObject(literal182)
        preferencesMenu = __BuildControlPopOutMenu_Preferences()
        parser.AddParsedSubObject(preferencesMenu)
        literal198 = __BuildControl__control198()
        parser.AddParsedSubObject(literal198)
        helpMenu = __BuildControlPopOutMenu_Help()
        parser.AddParsedSubObject(helpMenu)
        literal238 = __BuildControl__control238()
        parser.AddParsedSubObject(literal238)
        __PageInspector_SetTraceData(New Object() {div, Nothing, 88383, 25790, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control239() As LiteralControl
        ' The HTML comment in this text is sent to the browser as part of the rendered page.
        Dim literal As New LiteralControl(" <!-- End Of VerticalMenu -->" & vbCrLf & "                            " & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114173, 89, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control240() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                               ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114369, 33, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlshell_frame() As HtmlIframe
        ' The working-content frame; no src is set here, and the name attribute is what allows
        ' links or scripts targeting shell_frame to load pages into it.
        Dim frame As New HtmlIframe()
        shell_frame = frame
        frame.ID = "shell_frame"
        CType(frame, IAttributeAccessor).SetAttribute("name", "shell_frame")
        CType(frame, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%; border: none;")
        __PageInspector_SetTraceData(New Object() {frame, Nothing, 114402, 117, False})
        Return frame
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control241() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114519, 30, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControliframeDiv() As HtmlGenericControl
        ' The 36px left margin equals the VerticalMenu width so the frame sits beside the floated
        ' bar; changing one width without the other overlaps or gaps the two.
        Dim div As New HtmlGenericControl("div")
        iframeDiv = div
        div.ID = "iframeDiv"
        CType(div, IAttributeAccessor).SetAttribute("style", "margin-left:36px; height: 100%; border-left: 1px solid #4a4b51;")
        Dim literal240 As LiteralControl = __BuildControl__control240()
        Dim frame As HtmlIframe
        Dim literal241 As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(literal240)
        frame = __BuildControlshell_frame()
        parser.AddParsedSubObject(frame)
        literal241 = __BuildControl__control241()
        parser.AddParsedSubObject(literal241)
        __PageInspector_SetTraceData(New Object() {div, Nothing, 114262, 293, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control242() As LiteralControl
        Dim literal As New LiteralControl("     " & vbCrLf & "                        ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114555, 31, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlcontent() As HtmlGenericControl
        ' Holds the vertical bar followed by the frame container; the bar must come first so its
        ' left float is in place before the margin-offset frame div.
        Dim div As New HtmlGenericControl("div")
        content = div
        div.ID = "content"
        Dim literal100 As LiteralControl = __BuildControl__control100()
        Dim menuDiv As HtmlGenericControl
        Dim literal239 As LiteralControl
        Dim frameDiv As HtmlGenericControl
        Dim literal242 As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(literal100)
        menuDiv = __BuildControlVerticalMenu()
        parser.AddParsedSubObject(menuDiv)
        literal239 = __BuildControl__control239()
        parser.AddParsedSubObject(literal239)
        frameDiv = __BuildControliframeDiv()
        parser.AddParsedSubObject(frameDiv)
        literal242 = __BuildControl__control242()
        parser.AddParsedSubObject(literal242)
        __PageInspector_SetTraceData(New Object() {div, Nothing, 88320, 26272, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control243() As LiteralControl
        ' Emits the zero-height sessionstatus_frame loading /sessionstatus.aspx as raw markup
        ' after the content div, then closes an enclosing div opened in preceding markup; the
        ' markup's own comment explains why the frame sits here.
        Dim literal As New LiteralControl(vbCrLf & "                       " & vbCrLf & "                        <!-- iframe needs to be positioned here otherwise it can cause issues with nested documentation in the shell_frame iframe i.e. when clicking on the internal page links for Web API, it was causing the whole page to shift upwards -->" & vbCrLf & "                        <iframe id=""sessionstatus_frame"" name=""sessionstatus_frame"" src=""/sessionstatus.aspx"" style=""width: 100%; height: 0; border: none; BACKGROUND-COLOR:transparent""></iframe>" & vbCrLf & "                    </div>" & vbCrLf & "            ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 114592, 520, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock2() As RadCodeBlock
        ' Contains the wrapper div, the content div and the trailing session-frame markup, in that
        ' order.
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock2 = codeBlock
        codeBlock.ID = "RadCodeBlock2"
        Dim literal36 As LiteralControl = __BuildControl__control36()
        Dim wrapperDiv As HtmlGenericControl
        Dim literal99 As LiteralControl
        Dim contentDiv As HtmlGenericControl
        Dim literal243 As LiteralControl
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(literal36)
        wrapperDiv = __BuildControlwrapper()
        parser.AddParsedSubObject(wrapperDiv)
        literal99 = __BuildControl__control99()
        parser.AddParsedSubObject(literal99)
        contentDiv = __BuildControlcontent()
        parser.AddParsedSubObject(contentDiv)
        literal243 = __BuildControl__control243()
        parser.AddParsedSubObject(literal243)
        __PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 76621, 38514, False})
        Return codeBlock
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control244() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            " & vbCrLf & "         ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 115135, 25, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control245() As LiteralControl
        ' Opens the slide-in notifications panel: the panel, its container, the header with the
        ' NOTIFICATIONS title and a right-floated div whose tags stay open for the Clear All
        ' button that follows.
        Dim literal As New LiteralControl("        " & vbCrLf & "            <div class=""cd-panel from-right"">" & vbCrLf & vbTab & vbTab & "        <div class=""cd-panel-container"">" & vbCrLf & "                    <header class=""cd-panel-header"" style=""background: rgba(53, 55, 61, 1);"">" & vbCrLf & "                        <div style=""float: left; font-size: 1.0rem; color: #ffffff; padding-left: 5%; margin-top: 11px !important;"">NOTIFICATIONS</div>" & vbCrLf & "                        <div style=""float: right; margin-top: 13px !important; padding-right: 25px;"">" & vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 115247, 480, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlClearAllButton() As LinkButton
        Dim button As New LinkButton()
        ClearAllButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ClearAllButton"
        button.Text = "Clear All"
        ' Validation is skipped, so clicking this button does not trigger page validators.
        button.CausesValidation = False
        ' OnClientClick runs dismissNotificationClicked with '0' and returns false, which stops
        ' the LinkButton's postback link from running, so clearing is handled entirely by client
        ' code.
        button.OnClientClick = "dismissNotificationClicked('0'); return false;"
        CType(button, IAttributeAccessor).SetAttribute("style", "color: #ffffff;")
        __PageInspector_SetTraceData(New Object() {button, Nothing, 115727, 197, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control246() As LiteralControl
        ' Closes the header's right div and the header, then opens cd-panel-content, where the
        ' notification rows render.
        Dim literal As New LiteralControl(vbCrLf & "                        </div>" & vbTab & vbTab & vbTab & "            " & vbCrLf & vbTab & vbTab & "            </header>" & vbCrLf & "                    " & vbCrLf & vbTab & vbTab & vbTab & "        <div class=""cd-panel-content"">" & vbCrLf & vbTab & vbTab & vbTab & vbTab & "        ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 115924, 151, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control248() As LiteralControl
        ' Start of one notification row: a full-width table whose first cell holds the icon; the
        ' cell and row tags are closed by later literals in the same template.
        Dim literal As New LiteralControl(vbCrLf & "                            <div class=""NotificationRow"">" & vbCrLf & "                            <table style=""padding: 0px; border: 0px; width: 100%;"">" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td class=""Notifications"" style=""vertical-align: top;"">" & vbCrLf & "                                        ")
        ' TemplateControl is set to the page so the Eval calls in the row's DataBinding handlers
        ' resolve against the page's current data item.
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 116247, 317, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control249() As WebControls.Image
        ' Icon cell image, fixed at 16x16 with 7px right spacing; its URL is set only during data
        ' binding.
        Dim image As New WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "NotificationImage"
        image.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        CType(image, IAttributeAccessor).SetAttribute("style", "margin-top: 3px; width: 16px; height: 16px; margin-right: 7px;")
        AddHandler image.DataBinding, AddressOf __DataBinding__control249
        __PageInspector_SetTraceData(New Object() {image, Nothing, 116564, 204, False})
        Return image
    End Function

    Public Sub __DataBinding__control249(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RadListViewDataItem
        Dim image As WebControls.Image = DirectCast(sender, WebControls.Image)
        ' DirectCast throws InvalidCastException unless the image sits inside a RadListView data
        ' item, so this control belongs only in that list's item template.
        container = DirectCast(image.BindingContainer, RadListViewDataItem)
        ' Eval reads the NotificationImage field of the item being bound; it works only while a
        ' DataBind call on the list is in progress.
        image.ImageUrl = Convert.ToString(Eval("NotificationImage").ToString(), CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control250() As DataBoundLiteralControl
        ' Two static strings and one bound string render interleaved as static 0, bound 0, static
        ' 1; for a Notification of "Disk full" this yields the closing icon cell, the opening text
        ' cell, "Disk full", then a non-breaking space before the action link.
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""Notifications"" style=""width: 100%;"">" & vbCrLf & "                                        ")
        literal.SetStaticString(1, vbCrLf & "                                        &nbsp;" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control250
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 116768, 197, False})
        Return literal
    End Function

    Public Sub __DataBind__control250(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RadListViewDataItem
        Dim literal As DataBoundLiteralControl = DirectCast(sender, DataBoundLiteralControl)
        container = DirectCast(literal.BindingContainer, RadListViewDataItem)
        ' Convert.ToString turns a Nothing or DBNull field value into an empty string, so the text
        ' cell renders empty instead of failing.
        literal.SetDataBoundString(0, Convert.ToString(Eval("Notification"), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control251() As LinkButton
        Dim button As New LinkButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "NotificationAction"
        ' Fixed link text; only the client-side click handler varies per row.
        button.Text = "Click to Action"
        button.CausesValidation = False
        CType(button, IAttributeAccessor).SetAttribute("style", "color: #ffffff; text-decoration: underline;")
        AddHandler button.DataBinding, AddressOf __DataBinding__control251
        __PageInspector_SetTraceData(New Object() {button, Nothing, 117055, 281, False})
        Return button
    End Function

    Public Sub __DataBinding__control251(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RadListViewDataItem
        Dim button As LinkButton = DirectCast(sender, LinkButton)
        container = DirectCast(button.BindingContainer, RadListViewDataItem)
        ' For a NotificationType of "Reports" the handler becomes return
        ' processNotificationAction("Reports"); return false, so the first return already decides
        ' the result: a false value from processNotificationAction cancels the LinkButton's
        ' postback, and the trailing return false is never reached.
        button.OnClientClick = Convert.ToString("return processNotificationAction(""" + Eval("NotificationType") + """); return false", CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control252() As LiteralControl
        ' Closes the text cell and opens a 20px cell that holds the per-row clear button.
        Dim literal As New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td class=""Notifications"" style=""width: 20px;"">" & vbCrLf & "                                        ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 117336, 170, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control253() As WebControls.ImageButton
        ' A 10x10 close icon with a tooltip; validation is skipped so clearing one notification is
        ' not blocked by validators elsewhere on the page.
        Dim button As New WebControls.ImageButton()
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = "ClearNotificationButton"
        button.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        button.CausesValidation = False
        button.ImageUrl = "/images/white-close-16.png"
        button.Width = New Unit(10.0R, UnitType.Pixel)
        button.Height = New Unit(10.0R, UnitType.Pixel)
        CType(button, IAttributeAccessor).SetAttribute("Style", "border: none;")
        CType(button, IAttributeAccessor).SetAttribute("title", "Click to clear notification")
        ' The DataBinding handler is attached here so it runs when the row's item is bound, after
        ' the fixed properties above are already set.
        AddHandler button.DataBinding, AddressOf __DataBinding__control253
        __PageInspector_SetTraceData(New Object() {button, Nothing, 117506, 337, False})
        Return button
    End Function

End Class
End Namespace
