Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class default_aspx
    Inherits Global._default

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99938, 34, True})
        
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPopOutMenu_Tools() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopOutMenu_Tools = __ctrl
        __ctrl.ID = "PopOutMenu_Tools"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        
        Dim __ctrl1 As System.Web.UI.IParserAccessor
        __ctrl1 = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            
        Dim __ctrl2 as Global.System.Web.UI.LiteralControl = __BuildControl__control142()
        __ctrl1.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 as Global.Telerik.Web.UI.RadMenu = __BuildControlRadMenu3()
        __ctrl1.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 as Global.System.Web.UI.LiteralControl = __BuildControl__control162()
        __ctrl1.AddParsedSubObject(__ctrl4)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96009, 3969, False})
        Return __ctrl
        
    End Function

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                               " & ControlChars.CrLf & "                                ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99978, 99, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                    ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100233, 38, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control167(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemGroupSettings)

        __ctrl.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Right
        
    End Sub

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & ControlChars.CrLf & "                                                                   Reports" & ControlChars.CrLf & "                                                            </div>" & ControlChars.CrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & ControlChars.CrLf & "                                                                ")
        
        __ctrl.TemplateControl = Me
            
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101305, 541, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                                    Auditing" & ControlChars.CrLf & "                                                                ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102060, 144, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuditingButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        
        Dim __ctrl1 As System.Web.UI.IParserAccessor
        __ctrl1 = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            
        Dim __ctrl2 as Global.System.Web.UI.LiteralControl = __BuildControl__control173()
        __ctrl1.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101846, 375, False})
        Return __ctrl
        
    End Function

    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                                ")
        
        __ctrl.TemplateControl = Me
            
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102221, 66, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                                    Auditing Graphs" & ControlChars.CrLf & "                                                                ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102514, 151, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuditingGraphsButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Auditing Graphs', 'V_RadMenu'); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        
        Dim __ctrl1 As System.Web.UI.IParserAccessor
        __ctrl1 = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            
        Dim __ctrl2 as Global.System.Web.UI.LiteralControl = __BuildControl__control176()
        __ctrl1.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102287, 395, False})
        Return __ctrl
        
    End Function

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                                ")
        
        __ctrl.TemplateControl = Me
            
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102682, 66, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                                    Scheduled Reports" & ControlChars.CrLf & "                                                                ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102979, 153, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control178() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ScheduledReportsButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Scheduled Reports', 'V_RadMenu'); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        
        Dim __ctrl1 As System.Web.UI.IParserAccessor
        __ctrl1 = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            
        Dim __ctrl2 as Global.System.Web.UI.LiteralControl = __BuildControl__control179()
        __ctrl1.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102748, 401, False})
        Return __ctrl
        
    End Function

    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control180() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                        ")
        
        __ctrl.TemplateControl = Me
            
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103149, 58, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control170(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            
        Dim __ctrl1 as Global.System.Web.UI.LiteralControl = __BuildControl__control171()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 as Global.System.Web.UI.WebControls.LinkButton = __BuildControl__control172()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 as Global.System.Web.UI.LiteralControl = __BuildControl__control174()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 as Global.System.Web.UI.WebControls.LinkButton = __BuildControl__control175()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 as Global.System.Web.UI.LiteralControl = __BuildControl__control177()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 as Global.System.Web.UI.WebControls.LinkButton = __BuildControl__control178()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 as Global.System.Web.UI.LiteralControl = __BuildControl__control180()
        __parser.AddParsedSubObject(__ctrl7)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control170))
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(260.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Value = "ReportsTemplate"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101176, 2122, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control168(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        Dim __baseControl as Global.Telerik.Web.UI.RadMenuItem = __BuildControl__control169()
        __ctrl.Add(__baseControl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Value = "Reports"
        __ctrl.GroupSettings.OffsetY = -11
        __ctrl.GroupSettings.OffsetX = 1
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(36.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(42.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/white-reporting-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Auditing', 'V_RadMenu'); return false;")
        
        __BuildControl__control167(__ctrl.GroupSettings)
        __BuildControl__control168(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100660, 2764, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control165(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        Dim __baseControl as Global.Telerik.Web.UI.RadMenuItem = __BuildControl__control166()
        __ctrl.Add(__baseControl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadMenu5() As Global.Telerik.Web.UI.RadMenu
        Dim __ctrl As Global.Telerik.Web.UI.RadMenu

        __ctrl = New Global.Telerik.Web.UI.RadMenu
        Me.RadMenu5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadMenu5"
        __ctrl.EnableEmbeddedSkins = false
        __ctrl.Skin = "MetroTouch"
        __ctrl.ExpandAnimation.Type = Global.Telerik.Web.UI.AnimationType.None
        __ctrl.ExpandDelay = 150
        __ctrl.CollapseAnimation.Type = Global.Telerik.Web.UI.AnimationType.None
        __ctrl.CollapseDelay = 150
        __ctrl.Flow = Global.Telerik.Web.UI.ItemFlow.Vertical
        __ctrl.EnableImagePreloading = true
        __ctrl.ClickToOpen = false
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "z-index: 10; position: absolute;")
        
        __BuildControl__control165(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100271, 3259, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103530, 34, True})
        
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlPopOutMenu_Reports() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.PopOutMenu_Reports = __ctrl
        __ctrl.ID = "PopOutMenu_Reports"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "vMenuBackground")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 42px; border-bottom: 1px solid #4a4b51; padding-top: 10px;")
        
        Dim __ctrl1 As System.Web.UI.IParserAccessor
        __ctrl1 = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            
        Dim __ctrl2 as Global.System.Web.UI.LiteralControl = __BuildControl__control164()
        __ctrl1.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 as Global.Telerik.Web.UI.RadMenu = __BuildControlRadMenu5()
        __ctrl1.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 as Global.System.Web.UI.LiteralControl = __BuildControl__control181()
        __ctrl1.AddParsedSubObject(__ctrl4)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100077, 3493, False})
        Return __ctrl
        
    End Function

    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                              " & ControlChars.CrLf & "                                ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103570, 98, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control183 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & ControlChars.CrLf & "                                    ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103828, 40, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control186 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control186(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemGroupSettings)

        __ctrl.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Right
        
    End Sub

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control190() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                             <div class=""vMenuTopItem"" style=""height: 42px; line-height: 42px;"">" & ControlChars.CrLf & "                                                                   Preferences" & ControlChars.CrLf & "                                                            </div>" & ControlChars.CrLf & "                                                            <img alt="""" src=""/images/menu_knob_left.png"" style=""float: left !important; margin-left: -8px !important; margin-top: -25px !important;"" />" & ControlChars.CrLf & "                                                                ")
        
        __ctrl.TemplateControl = Me
            
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104916, 545, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control192 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                                    Preferences" & ControlChars.CrLf & "                                                                ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105681, 147, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PreferencesButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        
        Dim __ctrl1 As System.Web.UI.IParserAccessor
        __ctrl1 = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            
        Dim __ctrl2 as Global.System.Web.UI.LiteralControl = __BuildControl__control192()
        __ctrl1.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105461, 384, False})
        Return __ctrl
        
    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control193() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                                ")
        
        __ctrl.TemplateControl = Me
            
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105845, 66, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control195 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                                    Email Notifications" & ControlChars.CrLf & "                                                                ")
        
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106146, 155, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control194 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control194() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EmailNotificationsButton2"
        __ctrl.CssClass = "vPopOutMenuItem"
        __ctrl.CausesValidation = false
        __ctrl.OnClientClick = "navMenuItemClicked('Email Notifications', 'V_RadMenu'); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block !important;")
        
        Dim __ctrl1 As System.Web.UI.IParserAccessor
        __ctrl1 = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            
        Dim __ctrl2 as Global.System.Web.UI.LiteralControl = __BuildControl__control195()
        __ctrl1.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105911, 407, False})
        Return __ctrl
        
    End Function

    '''<summary>
    '''__BuildControl__control196 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control196() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(ControlChars.CrLf & "                                                        ")
        
        __ctrl.TemplateControl = Me
            
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106318, 58, True})
        
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control189 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control189(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
            
        Dim __ctrl1 as Global.System.Web.UI.LiteralControl = __BuildControl__control190()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 as Global.System.Web.UI.WebControls.LinkButton = __BuildControl__control191()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 as Global.System.Web.UI.LiteralControl = __BuildControl__control193()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 as Global.System.Web.UI.WebControls.LinkButton = __BuildControl__control194()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 as Global.System.Web.UI.LiteralControl = __BuildControl__control196()
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control189))
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(260.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Value = "PreferencesTemplate"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104783, 1684, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control187(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        Dim __baseControl as Global.Telerik.Web.UI.RadMenuItem = __BuildControl__control188()
        __ctrl.Add(__baseControl)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control185() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Value = "Preferences"
        __ctrl.GroupSettings.OffsetY = -11
        __ctrl.GroupSettings.OffsetX = 1
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(36.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(42.0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/white-preferences-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-left: -3px; font-size: 15px; font-weight: 400; color: #f3f3f3 !important;")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "navMenuItemClicked('Preferences', 'V_RadMenu'); return false;")
        
        __BuildControl__control186(__ctrl.GroupSettings)
        __BuildControl__control187(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104257, 2336, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control184(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        Dim __baseControl as Global.Telerik.Web.UI.RadMenuItem = __BuildControl__control185()
        __ctrl.Add(__baseControl)
    End Sub


End Class
End Namespace
