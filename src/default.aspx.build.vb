' Builds what the compiled page needs beyond default.aspx.vb and its designer file: the document
' root with the server form and the notifications list, the top bar, the Passwords, Tools and
' Preferences pop-outs, the rest of the Help pop-out and the clear button's binding. The pop-outs
' repeat the shape of Reports, so their shared settings are applied by the helpers at the end.
Namespace ASP
Partial Public Class default_aspx

    ''' <summary>
    ''' Builds the page's top-level children in render order: the opening literal with doctype, head
    ''' and the start of body, then the server form, then the literal that closes body and html. The
    ''' form's markup lands inside body only because it is added between those two literals, so
    ''' adding anything here must keep that order.
    ''' </summary>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Dim parser As IParserAccessor = Me
        parser.AddParsedSubObject(__BuildControl__control1())
        parser.AddParsedSubObject(__BuildControlform1())
        parser.AddParsedSubObject(__BuildControl__control256())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control1() As LiteralControl
        ' The head loads /portal.css and /portal.js. Handlers built below call
        ' toggleNotificationsPanel, navMenuItemClicked and dismissNotificationClicked, and none of
        ' them is defined in this file, so those functions have to reach the browser through a
        ' script this page loads.
        Dim literal As New LiteralControl("<!DOCTYPE html>" & vbCrLf & "<html>" & vbCrLf & "<head>" & vbCrLf & "    <title>Portal</title>" & vbCrLf & "    <link rel=""stylesheet"" href=""/portal.css"" />" & vbCrLf & "    <script src=""/portal.js""></script>" & vbCrLf & "</head>" & vbCrLf & "<body>" & vbCrLf & "    ")
        ' In _default this hook's body is empty, so every such call here has no effect when the
        ' page runs. Throughout this file the last flag is True for literals and False for the
        ' forms, divs, menus, items, buttons and lists being built.
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlform1() As HtmlForm
        ' The server form holds everything that posts back: the menus' links, Clear All and the
        ' notification rows.
        Dim form As New HtmlForm()
        ' The ID gives the form a stable id. The posted fields Page_Load reads, __EVENTTARGET and
        ' __EVENTARGUMENT, are submitted with this form.
        form.ID = "form1"
        Dim parser As IParserAccessor = form
        ' Children are appended in the order they render: the code block, two further controls,
        ' the Clear All button, another control, the notifications list, and finally literal 255,
        ' which closes the layout's open divs just before the form ends.
        parser.AddParsedSubObject(__BuildControlRadCodeBlock2())
        parser.AddParsedSubObject(__BuildControl__control244())
        parser.AddParsedSubObject(__BuildControl__control245())
        parser.AddParsedSubObject(__BuildControlClearAllButton())
        parser.AddParsedSubObject(__BuildControl__control246())
        parser.AddParsedSubObject(__BuildControl__control247())
        parser.AddParsedSubObject(__BuildControl__control255())
        __PageInspector_SetTraceData(New Object() {form, Nothing, 0, 0, False})
        Return form
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control36() As LiteralControl
        ' Opens the full-height layout div that literal 243 closes.
        Dim literal As New LiteralControl(vbCrLf & "                    <div id=""layout"">" & vbCrLf & "                        ")
        ' Only the opening div tag is emitted here, so whatever sits between this literal and
        ' literal 243 renders inside the layout div.
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlwrapper() As HtmlGenericControl
        ' The top bar; its one link opens and closes the notifications panel.
        Dim div As New HtmlGenericControl("div")
        ' The new div is stored in the WithEvents field declared in _default, so page code that
        ' reads wrapper works on the same instance that renders.
        wrapper = div
        div.ID = "wrapper"
        Dim parser As IParserAccessor = div
        ' The bar has a single literal child, so there is no server control inside it to post
        ' back.
        parser.AddParsedSubObject(__BuildControl__control37())
        __PageInspector_SetTraceData(New Object() {div, Nothing, 0, 0, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control37() As LiteralControl
        ' The onclick returns false, so the "#" href is never followed and the page does not jump
        ' to the top. Opening or closing the panel happens entirely in the browser, without a
        ' round trip.
        Dim literal As New LiteralControl(vbCrLf & "                            <a href=""#"" class=""cd-btn"" onclick=""toggleNotificationsPanel(); return false;"">Notifications</a>" & vbCrLf & "                        ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control99() As LiteralControl
        ' Whitespace-only literals like this one and controls 100 to 102 hold nothing but line
        ' breaks and indentation. They only keep the rendered markup laid out, so removing them
        ' changes spacing and nothing else.
        Dim literal As New LiteralControl(vbCrLf & "                        ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control100() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control101() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control102() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopOutMenu_Passwords() As HtmlGenericControl
        ' Each pop-out bar is a div wrapping one RadMenu. Its children are an indent literal, the
        ' menu and a trailing literal.
        Dim div As New HtmlGenericControl("div")
        PopOutMenu_Passwords = div
        div.ID = "PopOutMenu_Passwords"
        CType(div, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        ' The 42px height matches the 42px height NewTopItem gives the bar's icon item. The bottom
        ' border draws the line between this bar and the next stacked pop-out.
        CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        Dim parser As IParserAccessor = div
        ' Control 102 comes first, so the menu starts on an indented line. Control 140 follows the
        ' menu and closes the div's content.
        parser.AddParsedSubObject(__BuildControl__control102())
        parser.AddParsedSubObject(__BuildControlRadMenu1())
        parser.AddParsedSubObject(__BuildControl__control140())
        __PageInspector_SetTraceData(New Object() {div, Nothing, 0, 0, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu1() As RadMenu
        Dim menu As New RadMenu()
        ' The field is filled here, so handlers in the code-behind see this menu.
        RadMenu1 = menu
        menu.ID = "RadMenu1"
        ' The shared settings are applied before the item is added. This is the same order used
        ' for RadMenu3 and RadMenu6.
        SetPopOutMenu(menu)
        __BuildControl__control103(menu.Items)
        __PageInspector_SetTraceData(New Object() {menu, Nothing, 0, 0, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control103(ByVal __ctrl As RadMenuItemCollection)
        ' Each pop-out menu holds exactly one top item: the icon in the bar.
        __ctrl.Add(__BuildControl__control104())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control104() As RadMenuItem
        ' Value and click target are both "Passwords". Traced through NewTopItem, the item's
        ' onclick becomes "navMenuItemClicked('Passwords', 'V_RadMenu'); return false;".
        Dim item As RadMenuItem = NewTopItem("Passwords", "/images/white-passwords-16.png", "Passwords")
        ' Expanding to the right puts the sub-item panel beside the vertical bar. NewTopItem's
        ' group offsets then shift that panel 1px right and 11px up.
        __BuildControl__control105(item.GroupSettings)
        __BuildControl__control106(item.Items)
        __PageInspector_SetTraceData(New Object() {item, Nothing, 0, 0, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control105(ByVal __ctrl As RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = ExpandDirection.Right
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control106(ByVal __ctrl As RadMenuItemCollection)
        ' The item's single child is a templated item rather than a text item, so the pop-out can
        ' hold a header image and links. ApplyStyleSheetSkin runs first so that the assignments
        ' after it take effect over any theme value for the same properties.
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        ' The template method runs when the item instantiates its template and receives the
        ' container it must fill. Any control added in control 108 ends up inside that container.
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control108))
        ' A width of 260px is what every pop-out in this file uses. The value "PasswordsTemplate"
        ' lets client or server code find this templated item by value.
        item.Width = New Unit(260.0R, UnitType.Pixel)
        item.Value = "PasswordsTemplate"
        __PageInspector_SetTraceData(New Object() {item, Nothing, 0, 0, False})
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control108(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' The header has to come first, because its knob image is placed with negative margins
        ' relative to the title row above it.
        parser.AddParsedSubObject(NewPopOutHeader("Passwords"))
        parser.AddParsedSubObject(__BuildControl__control110())
        parser.AddParsedSubObject(__BuildControl__control112())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control110() As LinkButton
        ' The IDs of pop-out links must stay distinct among the controls of their naming
        ' container. The target "Passwords" is the same one the bar icon opens, so icon and link
        ' open the same area.
        Return NewPopOutLink("PasswordsButton2", "Passwords", __BuildControl__control111())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control111() As LiteralControl
        ' Because this literal becomes the LinkButton's child, it supplies the link's visible
        ' text. The surrounding whitespace renders inside the anchor.
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Passwords" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control112() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        ' Literals added inside a template set TemplateControl to the page, as controls 152, 209
        ' and 254 do. Literals added outside a template, such as 140 and 197, leave it unset.
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control140() As LiteralControl
        ' This trailing whitespace is the Passwords div's last child and comes after RadMenu1.
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control141() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                              " & vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control142() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu3() As RadMenu
        Dim menu As New RadMenu()
        ' The Tools pop-out repeats the Passwords shape step for step. Only the ID, image, values
        ' and link text differ.
        RadMenu3 = menu
        menu.ID = "RadMenu3"
        SetPopOutMenu(menu)
        __BuildControl__control143(menu.Items)
        __PageInspector_SetTraceData(New Object() {menu, Nothing, 0, 0, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control143(ByVal __ctrl As RadMenuItemCollection)
        __ctrl.Add(__BuildControl__control144())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control144() As RadMenuItem
        ' Value and target are both "Tools", so the icon's onclick calls
        ' navMenuItemClicked('Tools', 'V_RadMenu').
        Dim item As RadMenuItem = NewTopItem("Tools", "/images/white-tools-16.png", "Tools")
        __BuildControl__control145(item.GroupSettings)
        __BuildControl__control146(item.Items)
        __PageInspector_SetTraceData(New Object() {item, Nothing, 0, 0, False})
        Return item
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control145(ByVal __ctrl As RadMenuItemGroupSettings)
        __ctrl.ExpandDirection = ExpandDirection.Right
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control146(ByVal __ctrl As RadMenuItemCollection)
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        ' The "ToolsTemplate" item gets the same 260px width. Its content is filled by control
        ' 148.
        item.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control148))
        item.Width = New Unit(260.0R, UnitType.Pixel)
        item.Value = "ToolsTemplate"
        __PageInspector_SetTraceData(New Object() {item, Nothing, 0, 0, False})
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control148(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(NewPopOutHeader("Tools"))
        parser.AddParsedSubObject(__BuildControl__control150())
        parser.AddParsedSubObject(__BuildControl__control152())
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control150() As LinkButton
        ' The ID "ToolsButton2" must not clash with other IDs in the same naming container.
        Return NewPopOutLink("ToolsButton2", "Tools", __BuildControl__control151())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control151() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Tools" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control152() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlPopOutMenu_Preferences() As HtmlGenericControl
        ' The Preferences bar copies the Passwords div's class and inline style exactly. A change
        ' to one bar's look must be repeated on each bar to keep them in line.
        Dim div As New HtmlGenericControl("div")
        PopOutMenu_Preferences = div
        div.ID = "PopOutMenu_Preferences"
        CType(div, IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control183())
        parser.AddParsedSubObject(__BuildControlRadMenu6())
        parser.AddParsedSubObject(__BuildControl__control197())
        __PageInspector_SetTraceData(New Object() {div, Nothing, 0, 0, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRadMenu6() As RadMenu
        Dim menu As New RadMenu()
        ' Controls 183 and 197 surround this menu inside the Preferences div. Control 184 supplies
        ' its items.
        RadMenu6 = menu
        menu.ID = "RadMenu6"
        SetPopOutMenu(menu)
        __BuildControl__control184(menu.Items)
        __PageInspector_SetTraceData(New Object() {menu, Nothing, 0, 0, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control197() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control198() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                              " & vbCrLf & "                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control199() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                    ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control202(ByVal __ctrl As RadMenuItemGroupSettings)
        ' Right expansion is set here just as controls 105 and 145 set it for Passwords and Tools.
        __ctrl.ExpandDirection = ExpandDirection.Right
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control206() As LiteralControl
        ' The Help title row comes from the same helper, so its knob and 42px row match the other
        ' pop-outs.
        Return NewPopOutHeader("Help")
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control207() As LinkButton
        ' The Help links follow one another in this order, each followed by a whitespace literal:
        ' User Manual, Passwords Help, Tools Help, Auditing Help, Auditing Graphs Help, Scheduled
        ' Reports Help, Preferences Help, Email Notifications Help, Notifications Help, Session
        ' Help. Targets may contain spaces; this one yields "navMenuItemClicked('User Manual',
        ' 'V_RadMenu'); return false;".
        Return NewPopOutLink("UserManualButton2", "User Manual", __BuildControl__control208())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control208() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    User Manual" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control209() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control210() As LinkButton
        ' The target "Passwords Help" is a separate string from the bar's "Passwords" target, so
        ' it is handed to navMenuItemClicked as its own value.
        Return NewPopOutLink("PasswordsHelpButton2", "Passwords Help", __BuildControl__control211())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control211() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Passwords Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control212() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control213() As LinkButton
        Return NewPopOutLink("ToolsHelpButton2", "Tools Help", __BuildControl__control214())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control214() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Tools Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control215() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control216() As LinkButton
        ' The target text is passed exactly as the link label reads, spaces included.
        Return NewPopOutLink("AuditingHelpButton2", "Auditing Help", __BuildControl__control217())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control217() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Auditing Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control218() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control219() As LinkButton
        Return NewPopOutLink("AuditingGraphsHelpButton2", "Auditing Graphs Help", __BuildControl__control220())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control220() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Auditing Graphs Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control221() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control222() As LinkButton
        Return NewPopOutLink("ScheduledReportsHelpButton2", "Scheduled Reports Help", __BuildControl__control223())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control223() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Scheduled Reports Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control224() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control225() As LinkButton
        Return NewPopOutLink("PreferencesHelpButton2", "Preferences Help", __BuildControl__control226())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control226() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Preferences Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control227() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control228() As LinkButton
        Return NewPopOutLink("EmailNotificationsHelpButton2", "Email Notifications Help", __BuildControl__control229())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control229() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Email Notifications Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control230() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control231() As LinkButton
        Return NewPopOutLink("NotificationsHelpButton2", "Notifications Help", __BuildControl__control232())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control232() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Notifications Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control233() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control234() As LinkButton
        Return NewPopOutLink("SessionHelpButton2", "Session Help", __BuildControl__control235())
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control235() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                    Session Help" & vbCrLf & "                                                                ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control236() As LiteralControl
        ' This literal is indented one step less than the separators between Help links because it
        ' follows the last link, Session Help.
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control247() As RadListView
        ' One row per stored notification; the page's load binds it.
        Dim list As New RadListView()
        ' The list is stored in the field Page_Load binds. Because that binding happens on every
        ' request, including postbacks, the rows are rebuilt from the XML file each time instead
        ' of being restored from view state.
        NotificationsListView = list
        list.ID = "NotificationsListView"
        ' DataBind instantiates this template once for each row in the bound view. An empty
        ' Notifications table therefore renders no rows.
        list.ItemTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control247Template))
        __PageInspector_SetTraceData(New Object() {list, Nothing, 0, 0, False})
        Return list
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control247Template(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' The row's pieces go in this order: controls 248 to 252, then control 253, whose
        ' DataBinding handler below expects it to be an ImageButton, then closing literal 254.
        parser.AddParsedSubObject(__BuildControl__control248())
        parser.AddParsedSubObject(__BuildControl__control249())
        parser.AddParsedSubObject(__BuildControl__control250())
        parser.AddParsedSubObject(__BuildControl__control251())
        parser.AddParsedSubObject(__BuildControl__control252())
        parser.AddParsedSubObject(__BuildControl__control253())
        parser.AddParsedSubObject(__BuildControl__control254())
    End Sub

    ''' <summary>
    ''' This handler runs during the list's DataBind, while the current row is the binding context,
    ''' so Eval reads that row's NotificationID. For id 7 the button gets
    ''' "dismissNotificationClicked('7'); return false;". The return false stops the button's own
    ''' submit, so the only dismiss post is the one that script sends, which Page_Load recognizes by
    ''' the target "dismissNotification" with the id as argument.
    ''' </summary>
    Public Sub __DataBinding__control253(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As RadListViewDataItem
        Dim button As WebControls.ImageButton = DirectCast(sender, WebControls.ImageButton)
        container = DirectCast(button.BindingContainer, RadListViewDataItem)
        button.OnClientClick = Convert.ToString("dismissNotificationClicked('" & Eval("NotificationID") & "'); return false;", CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control254() As LiteralControl
        ' This literal closes the cell, row, table and div opened earlier in the same row
        ' template, so each notification's markup stays balanced within its own row.
        Dim literal As New LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </table>" & vbCrLf & "                            </div>" & vbCrLf & "                        ")
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control255() As LiteralControl
        ' After the list, three divs are still open and are closed here, leaving only the form's
        ' own closing tag to follow.
        Dim literal As New LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & "    ")
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control256() As LiteralControl
        ' Added last in FrameworkInitialize, so it closes body and html after the form.
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    ' The pop-out menus share RadMenu5's settings: no animation, a 150ms delay, a vertical flow
    ' that opens on hover, positioned to overlay the frame.
    Private Sub SetPopOutMenu(ByVal menu As RadMenu)
        ' The theme skin is applied first, so every assignment after it takes effect over the
        ' theme's value for the same property. With embedded skins off, the control does not add
        ' the library's own MetroTouch stylesheet, so its look depends on styles the site
        ' supplies.
        menu.ApplyStyleSheetSkin(Me)
        menu.EnableEmbeddedSkins = False
        menu.Skin = "MetroTouch"
        ' With no animation, the groups appear and disappear at once. The 150ms delays mean the
        ' pointer has to rest on an item that long before a group opens or closes.
        menu.ExpandAnimation.Type = AnimationType.None
        menu.ExpandDelay = 150
        menu.CollapseAnimation.Type = AnimationType.None
        menu.CollapseDelay = 150
        menu.Flow = ItemFlow.Vertical
        menu.EnableImagePreloading = True
        ' Because ClickToOpen is False, hovering opens the group. A click still runs the item's
        ' onclick from NewTopItem.
        menu.ClickToOpen = False
        CType(menu, IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
    End Sub

    ' A 36x42 icon in the bar whose click opens the named area, like the Reports item.
    Private Function NewTopItem(ByVal value As String, ByVal imageUrl As String, ByVal target As String) As RadMenuItem
        Dim item As New RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.Value = value
        ' Worked example: the group is drawn 11px above and 1px right of where it would otherwise
        ' open, which lines the 42px header up with the 36x42 icon.
        item.GroupSettings.OffsetY = -11
        item.GroupSettings.OffsetX = 1
        item.Width = New Unit(36.0R, UnitType.Pixel)
        item.Height = New Unit(42.0R, UnitType.Pixel)
        item.ImageUrl = imageUrl
        ' The -3px left margin pulls each icon slightly left. The !important on color keeps the
        ' text light over any skin rule.
        CType(item, IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        ' Returning false stops the item's own navigation or postback, so opening an area is left
        ' entirely to navMenuItemClicked. Each caller passes the same string for value and target.
        CType(item, IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('" & target & "', 'V_RadMenu'); return false;")
        Return item
    End Function

    ' The pop-out's title row with the knob pointing back at the bar, as control 171.
    Private Function NewPopOutHeader(ByVal title As String) As LiteralControl
        ' The 42px line-height matches the row height, so a single-line title sits vertically
        ' centered. The knob image floats left with -8px left and -25px top margins, so it sticks
        ' out of the panel's left edge toward the bar.
        Dim literal As New LiteralControl(vbCrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & vbCrLf & "                                                                   " & title & vbCrLf & "                                                            </div>" & vbCrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & vbCrLf & "                                                                ")
        ' Header literals are added inside templates, so they get the page as TemplateControl, as
        ' the other in-template literals do.
        literal.TemplateControl = Me
        __PageInspector_SetTraceData(New Object() {literal, Nothing, 0, 0, True})
        Return literal
    End Function

    ' A pop-out entry as AuditingButton2: a block link that opens its area without posting back.
    Private Function NewPopOutLink(ByVal id As String, ByVal target As String, ByVal text As LiteralControl) As LinkButton
        Dim button As New LinkButton()
        ' These links are created inside item templates, so the page is set as their
        ' TemplateControl explicitly.
        button.TemplateControl = Me
        button.ApplyStyleSheetSkin(Me)
        button.ID = id
        button.CssClass = "vPopOutMenuItem"
        ' With validation off, clicking a link never runs the page's validators.
        button.CausesValidation = False
        ' The trailing return false cancels the LinkButton's postback script, so its server Click
        ' event is never raised from this link.
        button.OnClientClick = "navMenuItemClicked('" & target & "', 'V_RadMenu'); return false;"
        ' Displaying the anchor as a block makes the whole 260px row clickable, not only the text.
        CType(button, IAttributeAccessor).SetAttribute("style", "display: block !important;")
        ' The text literal becomes the button's child and supplies its content, so the caller
        ' passes the visible label this way and the Text property stays unset.
        CType(button, IParserAccessor).AddParsedSubObject(text)
        __PageInspector_SetTraceData(New Object() {button, Nothing, 0, 0, False})
        Return button
    End Function

End Class
End Namespace
