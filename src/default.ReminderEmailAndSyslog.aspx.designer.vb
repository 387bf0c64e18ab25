Namespace ASP
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlEmailReminderMinute() As Telerik.Web.UI.RadComboBox
        Dim __ctrl As Telerik.Web.UI.RadComboBox
        __ctrl = New Telerik.Web.UI.RadComboBox
        Me.EmailReminderMinute = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EmailReminderMinute"
        __ctrl.Skin = "Metro"
        __ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownCssClass = "multipleRowsColumns"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(45, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control249(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 49404, 1555, False)
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control249(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = Me.__BuildControl__control250
        __ctrl.Add(ctrl)
        Dim ctrl1 As Telerik.Web.UI.RadComboBoxItem
        ctrl1 = Me.__BuildControl__control251
        __ctrl.Add(ctrl1)
        Dim ctrl2 As Telerik.Web.UI.RadComboBoxItem
        ctrl2 = Me.__BuildControl__control252
        __ctrl.Add(ctrl2)
        Dim ctrl3 As Telerik.Web.UI.RadComboBoxItem
        ctrl3 = Me.__BuildControl__control253
        __ctrl.Add(ctrl3)
        Dim ctrl4 As Telerik.Web.UI.RadComboBoxItem
        ctrl4 = Me.__BuildControl__control254
        __ctrl.Add(ctrl4)
        Dim ctrl5 As Telerik.Web.UI.RadComboBoxItem
        ctrl5 = Me.__BuildControl__control255
        __ctrl.Add(ctrl5)
        Dim ctrl6 As Telerik.Web.UI.RadComboBoxItem
        ctrl6 = Me.__BuildControl__control256
        __ctrl.Add(ctrl6)
        Dim ctrl7 As Telerik.Web.UI.RadComboBoxItem
        ctrl7 = Me.__BuildControl__control257
        __ctrl.Add(ctrl7)
        Dim ctrl8 As Telerik.Web.UI.RadComboBoxItem
        ctrl8 = Me.__BuildControl__control258
        __ctrl.Add(ctrl8)
        Dim ctrl9 As Telerik.Web.UI.RadComboBoxItem
        ctrl9 = Me.__BuildControl__control259
        __ctrl.Add(ctrl9)
        Dim ctrl10 As Telerik.Web.UI.RadComboBoxItem
        ctrl10 = Me.__BuildControl__control260
        __ctrl.Add(ctrl10)
        Dim ctrl11 As Telerik.Web.UI.RadComboBoxItem
        ctrl11 = Me.__BuildControl__control261
        __ctrl.Add(ctrl11)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control250() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "00"
        ctrl.Value = "00"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49663, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control251() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "05"
        ctrl.Value = "05"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49765, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control252() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49867, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control253() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 49969, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control254() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50071, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control255() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25"
        ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50173, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control256() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "30"
        ctrl.Value = "30"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50275, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control257() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "35"
        ctrl.Value = "35"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50377, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control258() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "40"
        ctrl.Value = "40"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50479, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control259() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "45"
        ctrl.Value = "45"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50581, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control260() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "50"
        ctrl.Value = "50"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50683, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control261() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem
        ctrl = New Telerik.Web.UI.RadComboBoxItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "55"
        ctrl.Value = "55"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50785, 48, False)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control262() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                                    &nbsp;Minute" & vbCrLf &
            "                                        </td>" & vbCrLf &
            "                                    </tr>" & vbCrLf &
            "                                </table>" & vbCrLf &
            "                                        " & vbCrLf &
            "                                </div>" & vbCrLf &
            "                            </fieldset>   " & vbCrLf &
            "                        " & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        <fieldset style=""width: 890px; height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Password Expiry Reminder Template</legend>" & vbCrLf &
            "                                <div style=""padding: 10px;"">" & vbCrLf &
            "                                     Please customize the email to be send to the users below.                                                                                  " & vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    <strong>Email Subject:</strong> ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 50959, 908, True)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlExpiringPasswordEmailSubject() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.ExpiringPasswordEmailSubject = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ExpiringPasswordEmailSubject"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(420, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 51867, 106, False)
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br /><br />" & vbCrLf &
            "                                    ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 51973, 88, True)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPasswordResetReminder() As Telerik.Web.UI.RadEditor
        Dim __ctrl As Telerik.Web.UI.RadEditor
        __ctrl = New Telerik.Web.UI.RadEditor
        Me.PasswordResetReminder = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordResetReminder"
        __ctrl.Skin = "Metro"
        __ctrl.EnableResize = false
        __ctrl.Width = New System.Web.UI.WebControls.Unit(885, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.NewLineBr = true
        __ctrl.Height = New System.Web.UI.WebControls.Unit(355, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolsFile = "~/App_Data/RadEditorToolbarBasic.xml"
        __ctrl.ToolbarMode = Telerik.Web.UI.EditorToolbarMode.Floating
        __ctrl.StripFormattingOnPaste = CType(512,Telerik.Web.UI.EditorStripFormattingOptions)
        __ctrl.EditModes = Telerik.Web.UI.EditModes.Design Or Telerik.Web.UI.EditModes.Preview
        __ctrl.ContentFilters = CType(98947,Telerik.Web.UI.EditorFilters)
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 0px; margin: 0px;")
        Me.__BuildControl__control264(__ctrl.Tools)
        Me.__BuildControl__control266(__ctrl.CssFiles)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 52061, 927, False)
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control264(ByVal __ctrl As Telerik.Web.UI.EditorToolGroupCollection)
        Dim ctrl As Telerik.Web.UI.EditorToolGroup
        ctrl = Me.__BuildControl__control265
        __ctrl.Add(ctrl)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265() As Telerik.Web.UI.EditorToolGroup
        Dim ctrl As Telerik.Web.UI.EditorToolGroup
        ctrl = New Telerik.Web.UI.EditorToolGroup
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control266(ByVal __ctrl As Telerik.Web.UI.EditorCssFileCollection)
        Dim ctrl As Telerik.Web.UI.EditorCssFile
        ctrl = Me.__BuildControl__control267
        __ctrl.Add(ctrl)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control267() As Telerik.Web.UI.EditorCssFile
        Dim ctrl As Telerik.Web.UI.EditorCssFile
        ctrl = New Telerik.Web.UI.EditorCssFile
        ctrl.Value = "~/App_Themes/EditorContentArea.css"
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control268() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    <br />" & vbCrLf &
            "                                    Variables which can be used in this template are <strong>[FirstName]</strong>, <strong>[UserID]</strong>, <strong>[Days]</strong> and <strong>[PasswordResetPortalURL]</strong>." & vbCrLf &
            "                                  </div>" & vbCrLf &
            "                       </fieldset>                     " & vbCrLf &
            "                    </div>" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 52988, 403, True)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlPasswordExpiryReminderPage() As Telerik.Web.UI.RadPageView
        Dim __ctrl As Telerik.Web.UI.RadPageView
        __ctrl = New Telerik.Web.UI.RadPageView
        Me.PasswordExpiryReminderPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordExpiryReminderPage"
        Dim ctrl As Global.System.Web.UI.LiteralControl
        Dim ctrl1 As Global.System.Web.UI.WebControls.CheckBoxList
        Dim ctrl2 As Global.System.Web.UI.LiteralControl
        Dim ctrl3 As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl4 As Global.System.Web.UI.LiteralControl
        Dim ctrl5 As Global.Telerik.Web.UI.RadComboBox
        Dim ctrl6 As Global.System.Web.UI.LiteralControl
        Dim ctrl7 As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl8 As Global.System.Web.UI.LiteralControl
        Dim ctrl9 As Global.Telerik.Web.UI.RadEditor
        Dim ctrl10 As Global.System.Web.UI.LiteralControl
        ctrl = Me.__BuildControl__control215
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl)
        ctrl1 = Me.__BuildControlSendReminderEmailDays
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)
        ctrl2 = Me.__BuildControl__control222
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)
        ctrl3 = Me.__BuildControlEmailReminderHour
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        ctrl4 = Me.__BuildControl__control248
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl4)
        ctrl5 = Me.__BuildControlEmailReminderMinute
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl5)
        ctrl6 = Me.__BuildControl__control262
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl6)
        ctrl7 = Me.__BuildControlExpiringPasswordEmailSubject
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl7)
        ctrl8 = Me.__BuildControl__control263
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl8)
        ctrl9 = Me.__BuildControlPasswordResetReminder
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl9)
        ctrl10 = Me.__BuildControl__control268
        CType(__ctrl,Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl10)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 44343, 9070, False)
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control269() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                <!-- End of PasswordExpiryReminderPage Tab -->" & vbCrLf &
            vbCrLf &
            "                <!-- Beginning of Syslog Server Tab -->" & vbCrLf &
            "                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53413, 141, True)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control270() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                    <div style=""padding: 10px;"">" & vbCrLf &
            "                        <br />" & vbCrLf &
            "                        " & vbCrLf &
            "                         <fieldset style=""height: 100%;"">" & vbCrLf &
            "                            <legend class=""title"">Syslog Server Details</legend>" & vbCrLf &
            "                             <div style=""padding: 10px;"">" & vbCrLf &
            "                                If you would like to send all Audit log details to a Syslog server, please specify a Host Name and Port number below:<br />" & vbCrLf &
            "                                (Note: Specifying a syslog server for the first time will send all audit records to your syslog server)<br /><br />" & vbCrLf &
            "                                <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf &
            "                                 <tr>" & vbCrLf &
            "                                    <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                        Syslog Server :" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 53611, 1204, True)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSyslogServer() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.SyslogServer = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogServer"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(170, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 54815, 90, False)
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control271() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                        Port Number (UDP):" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                    <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                        ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 54905, 590, True)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSyslogServerPort() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.SyslogServerPort = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogServerPort"
        __ctrl.MaxLength = 100
        __ctrl.Width = New System.Web.UI.WebControls.Unit(170, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Text = "514"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 55495, 97, False)
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control272() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf &
            "                                    </td>" & vbCrLf &
            "                                </tr>" & vbCrLf &
            "                                    <tr>" & vbCrLf &
            "                            <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                Date Formatting:" & vbCrLf &
            "                            </td>" & vbCrLf &
            "                            <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf &
            "                            </td>" & vbCrLf &
            "                            <td style=""height: 25px; vertical-align: top;"">" & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 55592, 536, True)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSyslogDateFormat() As Global.System.Web.UI.WebControls.TextBox
        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox
        Me.SyslogDateFormat = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogDateFormat"
        __ctrl.MaxLength = 50
        __ctrl.Width = New System.Web.UI.WebControls.Unit(170, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56128, 93, False)
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control273() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp; " & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 56221, 41, True)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSyslogFormatButton() As Global.System.Web.UI.WebControls.ImageButton
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        Me.SyslogFormatButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SyslogFormatButton"
        __ctrl.ImageUrl = "~/images/black-sync-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.NotSet
        __ctrl.ToolTip = "Click to refresh date format example"
        __ctrl.CausesValidation = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: -2px")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56262, 216, False)
        Return __ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control274() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;" & vbCrLf &
            "                                <br />" & vbCrLf &
            "                                <strong>")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 56478, 88, True)
        Return ctrl
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControlSysLogDateExample() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label
        Me.SysLogDateExample = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SysLogDateExample"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56566, 61, False)
        Return __ctrl
    End Function
    
End Class
End Namespace
