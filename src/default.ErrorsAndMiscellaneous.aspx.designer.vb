Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlEnrollmentError() As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl As Global.Telerik.Web.UI.RadEditor = New Global.Telerik.Web.UI.RadEditor()
        Me.EnrollmentError = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EnrollmentError"
        __ctrl.Skin = "Metro"
        __ctrl.EnableResize = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(880.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineBr = True
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = Global.Telerik.Web.UI.EditorToolbarMode.Floating
        __ctrl.StripFormattingOnPaste = CType(512, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        __ctrl.EditModes = Global.Telerik.Web.UI.EditModes.Design Or Global.Telerik.Web.UI.EditModes.Preview
        __ctrl.ContentFilters = CType(98947, Global.Telerik.Web.UI.EditorFilters)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 0px; margin: 0px;")
        Me.__BuildControl__control183(__ctrl.Tools)
        Me.__BuildControl__control185(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36273, 857, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control187() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                        </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <br />" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Subscription Error Screen</legend>" & vbCrLf &
            "                            The following text will be visible to the user if there are any issues with the licensing for the Password Reset Portal module i.e. your subscription has expired, or you have not purchased the required licenses for this module.                                                                                  " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                             <strong>Subscription Error</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37130, 726, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.EditorToolGroup
        Dim __ctrl As Global.Telerik.Web.UI.EditorToolGroup = New Global.Telerik.Web.UI.EditorToolGroup()
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control188(ByVal __ctrl As Global.Telerik.Web.UI.EditorToolGroupCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.EditorToolGroup = Me.__BuildControl__control189()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control191() As Global.Telerik.Web.UI.EditorCssFile
        Dim __ctrl As Global.Telerik.Web.UI.EditorCssFile = New Global.Telerik.Web.UI.EditorCssFile()
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control190(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control191()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSubscriptionError() As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl As Global.Telerik.Web.UI.RadEditor = New Global.Telerik.Web.UI.RadEditor()
        Me.SubscriptionError = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SubscriptionError"
        __ctrl.Skin = "Metro"
        __ctrl.EnableResize = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(880.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineBr = True
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = Global.Telerik.Web.UI.EditorToolbarMode.Floating
        __ctrl.StripFormattingOnPaste = CType(512, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        __ctrl.EditModes = Global.Telerik.Web.UI.EditModes.Design Or Global.Telerik.Web.UI.EditModes.Preview
        __ctrl.ContentFilters = CType(98947, Global.Telerik.Web.UI.EditorFilters)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 0px; margin: 0px;")
        Me.__BuildControl__control188(__ctrl.Tools)
        Me.__BuildControl__control190(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 37856, 859, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control192() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                        </fieldset>" & vbCrLf &
            vbCrLf &
            "                        <br />" & vbCrLf &
            vbCrLf &
            "                        <fieldset style=""height: 100%;"">" & vbCrLf &
            "                        <legend class=""title"">Verification Policy Error Screen</legend>" & vbCrLf &
            "                            The following text will be visible to the user if there is no Verification Policy assigned to their account.                                                                                  " & vbCrLf &
            "                            <br /><br />" & vbCrLf &
            "                             <strong>Verification Policy Error</strong>" & vbCrLf &
            "                            <br />" & vbCrLf &
            "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 38715, 621, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control194() As Global.Telerik.Web.UI.EditorToolGroup
        Dim __ctrl As Global.Telerik.Web.UI.EditorToolGroup = New Global.Telerik.Web.UI.EditorToolGroup()
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control193(ByVal __ctrl As Global.Telerik.Web.UI.EditorToolGroupCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.EditorToolGroup = Me.__BuildControl__control194()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control196() As Global.Telerik.Web.UI.EditorCssFile
        Dim __ctrl As Global.Telerik.Web.UI.EditorCssFile = New Global.Telerik.Web.UI.EditorCssFile()
        __ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control195(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control196()
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlVerificationPolicyError() As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl As Global.Telerik.Web.UI.RadEditor = New Global.Telerik.Web.UI.RadEditor()
        Me.VerificationPolicyError = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "VerificationPolicyError"
        __ctrl.Skin = "Metro"
        __ctrl.EnableResize = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(880.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineBr = True
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = Global.Telerik.Web.UI.EditorToolbarMode.Floating
        __ctrl.StripFormattingOnPaste = CType(512, Global.Telerik.Web.UI.EditorStripFormattingOptions)
        __ctrl.EditModes = Global.Telerik.Web.UI.EditModes.Design Or Global.Telerik.Web.UI.EditModes.Preview
        __ctrl.ContentFilters = CType(98947, Global.Telerik.Web.UI.EditorFilters)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 0px; margin: 0px;")
        Me.__BuildControl__control193(__ctrl.Tools)
        Me.__BuildControl__control195(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39336, 865, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control197() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                        </fieldset>" & vbCrLf &
            "                 </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40201, 80, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlErrorCustomizationsPage() As Global.Telerik.Web.UI.RadPageView
        Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        Me.ErrorCustomizationsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ErrorCustomizationsPage"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control182()
        Dim __ctrl2 As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.Telerik.Web.UI.RadEditor
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlEnrollmentError()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control187()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlSubscriptionError()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control192()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlVerificationPolicyError()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control197()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35414, 4889, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control198() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of Error Customizations Tab -->" & vbCrLf &
            vbCrLf &
            "                 <!-- Beginning of Miscellaneous Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40303, 136, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control199() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                        Please select various Miscellaneous settings below as appropriate.<br /><br />" & vbCrLf &
            "                        <fieldset style=""width: 840px; height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Miscellaneous Settings</legend>" & vbCrLf &
            "                                <div style=""padding: 10px;"">" & vbCrLf &
            vbCrLf &
            "                                      <strong>Specify the URL for the Password Reset Portal, which will be used used within the body of appropriate emails:</strong><br />" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 40498, 587, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordResetPortalURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.PasswordResetPortalURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordResetPortalURL"
        __ctrl.MaxLength = 200
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41085, 100, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control200() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                                        <br /><br />" & vbCrLf &
            vbCrLf &
            "                                        <strong>By specifying a 'Return' URL below, Exit buttons will be visible on each screen in the portal, and clicking the Exit button will return you to the URL you've specified below:</strong><br />" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41185, 339, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlExitReturnURL() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.ExitReturnURL = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExitReturnURL"
        __ctrl.MaxLength = 200
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41524, 91, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control201() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                                        <br /><br /><br />" & vbCrLf &
            vbCrLf &
            "                                        <strong>Query Domain Controller event logs for account lockout events every:</strong>&nbsp;" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41615, 239, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control203() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "5"
        __ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42083, 46, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control204() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "15"
        __ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42175, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control205() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "30"
        __ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42269, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control206() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "60"
        __ctrl.Value = "60"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42363, 48, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control202(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control203()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control204()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control205()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control206()
        __ctrl.Add(__ctrl4)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlEventLogMonitor() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
        Me.EventLogMonitor = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EventLogMonitor"
        __ctrl.Skin = "Metro"
        __ctrl.CausesValidation = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(50.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 0px;")
        Me.__BuildControl__control202(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41854, 671, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control207() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;&nbsp;Minutes" & vbCrLf &
            "                                    <br />" & vbCrLf &
            "                                    (The querying of event log data will only return the past (x) minutes of data, the same as the time-frame selected above)" & vbCrLf &
            "                                    <br /><br /><br />" & vbCrLf &
            "                                    <strong>Use regular expressions when matching 'Bad Passwords':</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42525, 393, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Me.Image1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image1"
        __ctrl.ImageUrl = "~/images/comment.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsMiddle
        __ctrl.ToolTip = "For example, Password01 would be a bad password if the word 'password' is deemed to be bad"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 42918, 196, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control208() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43114, 44, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control210() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "True"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control211() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "False"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control209(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control210()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.System.Web.UI.WebControls.ListItem = Me.__BuildControl__control211()
        __ctrl.Add(__ctrl2)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlUseRegExMatchingBadPasswords() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.UseRegExMatchingBadPasswords = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "UseRegExMatchingBadPasswords"
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control209(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43158, 333, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control212() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            vbCrLf &
            "                                    <br />" & vbCrLf &
            vbCrLf &
            "                                    <strong>With the Password Reset Portal, protect against brute force dictionary authentication attempts on the inital Identification screen by locking out an active session after the following number of failed login attempts:</strong>" & vbCrLf &
            "                                    <br />" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43491, 401, True})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBruteForceAttempts() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        Me.BruteForceAttempts = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BruteForceAttempts"
        __ctrl.MaxLength = 100
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43892, 104, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control213() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("  " & vbCrLf &
            "                                </div>" & vbCrLf &
            "                            </fieldset>                       " & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 43996, 152, True})
        Return __ctrl
    End Function
End Class
End Namespace
