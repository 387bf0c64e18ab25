Namespace ASP
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("</strong> " & vbCrLf & "                            </td>" & vbCrLf & "                        </tr>   " & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 120px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                        Protocol:" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 15px; height: 25px; vertical-align: top;"">" & vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""height: 25px; vertical-align: top;"">" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 56627, 578, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control277() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "True"
        item.Text = "UDP"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As System.Web.UI.WebControls.ListItem
        Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
        item.Value = "False"
        item.Text = "TCP"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control276(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim udpItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control277()
        __ctrl.Add(udpItem)
        Dim tcpItem As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control278()
        __ctrl.Add(tcpItem)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSyslogUDP() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        Me.SyslogUDP = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SyslogUDP"
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: -8px;")
        Me.__BuildControl__control276(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 57205, 354, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control279() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                                </table>" & vbCrLf & "                                </div>" & vbCrLf & "                             </fieldset>" & vbCrLf & "                        <br />" & vbCrLf & "                        </div>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 57559, 288, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlProxyServerPage() As Telerik.Web.UI.RadPageView
        Dim ctrl As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        Me.ProxyServerPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ProxyServerPage"
        Dim literal270 As System.Web.UI.LiteralControl = Me.__BuildControl__control270()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal270)
        Dim serverBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlSyslogServer()
        parser.AddParsedSubObject(serverBox)
        Dim literal271 As System.Web.UI.LiteralControl = Me.__BuildControl__control271()
        parser.AddParsedSubObject(literal271)
        Dim portBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlSyslogServerPort()
        parser.AddParsedSubObject(portBox)
        Dim literal272 As System.Web.UI.LiteralControl = Me.__BuildControl__control272()
        parser.AddParsedSubObject(literal272)
        Dim dateFormatBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlSyslogDateFormat()
        parser.AddParsedSubObject(dateFormatBox)
        Dim literal273 As System.Web.UI.LiteralControl = Me.__BuildControl__control273()
        parser.AddParsedSubObject(literal273)
        Dim formatButton As System.Web.UI.WebControls.ImageButton = Me.__BuildControlSyslogFormatButton()
        parser.AddParsedSubObject(formatButton)
        Dim literal274 As System.Web.UI.LiteralControl = Me.__BuildControl__control274()
        parser.AddParsedSubObject(literal274)
        Dim dateExampleLabel As System.Web.UI.WebControls.Label = Me.__BuildControlSysLogDateExample()
        parser.AddParsedSubObject(dateExampleLabel)
        Dim literal275 As System.Web.UI.LiteralControl = Me.__BuildControl__control275()
        parser.AddParsedSubObject(literal275)
        Dim udpList As System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlSyslogUDP()
        parser.AddParsedSubObject(udpList)
        Dim literal279 As System.Web.UI.LiteralControl = Me.__BuildControl__control279()
        parser.AddParsedSubObject(literal279)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 53554, 4315, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                <!-- End of Syslog Server Tab -->" & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 57869, 65, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim ctrl As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
        Me.RadMultiPage1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMultiPage1"
        ctrl.SelectedIndex = 0
        ctrl.Width = New System.Web.UI.WebControls.Unit(993.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.CssClass = "multiPage"
        Dim literal27 As System.Web.UI.LiteralControl = Me.__BuildControl__control27()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal27)
        Dim activeDirectoryPage As Telerik.Web.UI.RadPageView = Me.__BuildControlActiveDirectoryOptionsPage()
        parser.AddParsedSubObject(activeDirectoryPage)
        Dim literal147 As System.Web.UI.LiteralControl = Me.__BuildControl__control147()
        parser.AddParsedSubObject(literal147)
        Dim apiKeyPage As Telerik.Web.UI.RadPageView = Me.__BuildControlAPIKeyPage()
        parser.AddParsedSubObject(apiKeyPage)
        Dim literal153 As System.Web.UI.LiteralControl = Me.__BuildControl__control153()
        parser.AddParsedSubObject(literal153)
        Dim brandingPage As Telerik.Web.UI.RadPageView = Me.__BuildControlBrandingPage()
        parser.AddParsedSubObject(brandingPage)
        Dim literal181 As System.Web.UI.LiteralControl = Me.__BuildControl__control181()
        parser.AddParsedSubObject(literal181)
        Dim errorPage As Telerik.Web.UI.RadPageView = Me.__BuildControlErrorCustomizationsPage()
        parser.AddParsedSubObject(errorPage)
        Dim literal198 As System.Web.UI.LiteralControl = Me.__BuildControl__control198()
        parser.AddParsedSubObject(literal198)
        Dim miscellaneousPage As Telerik.Web.UI.RadPageView = Me.__BuildControlMiscellaneousPage()
        parser.AddParsedSubObject(miscellaneousPage)
        Dim literal214 As System.Web.UI.LiteralControl = Me.__BuildControl__control214()
        parser.AddParsedSubObject(literal214)
        Dim expiryReminderPage As Telerik.Web.UI.RadPageView = Me.__BuildControlPasswordExpiryReminderPage()
        parser.AddParsedSubObject(expiryReminderPage)
        Dim literal269 As System.Web.UI.LiteralControl = Me.__BuildControl__control269()
        parser.AddParsedSubObject(literal269)
        Dim proxyPage As Telerik.Web.UI.RadPageView = Me.__BuildControlProxyServerPage()
        parser.AddParsedSubObject(proxyPage)
        Dim literal280 As System.Web.UI.LiteralControl = Me.__BuildControl__control280()
        parser.AddParsedSubObject(literal280)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 9969, 47988, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf & "        <div style=""width: 995px; padding-top: 10px;"">" & vbCrLf & "        <div style=""float:right;"">" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 57957, 106, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58194, 4, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        Me.SaveButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveButton"
        ctrl.CssClass = "stLink2"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return checkPageValid()"
        Dim literal282 As System.Web.UI.LiteralControl = Me.__BuildControl__control282()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal282)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58063, 152, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control283() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58215, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control284() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Save & Close")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58336, 12, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveCloseButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        Me.SaveCloseButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SaveCloseButton"
        ctrl.CssClass = "stLink2"
        ctrl.OnClientClick = "return checkPageValid()"
        Dim literal284 As System.Web.UI.LiteralControl = Me.__BuildControl__control284()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal284)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58225, 140, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control285() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        </div>" & vbCrLf & "        <br /><br />" & vbCrLf & "        " & vbCrLf & "     " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58365, 81, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As System.Web.UI.WebControls.RequiredFieldValidator = New System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator2 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator2"
        ctrl.ControlToValidate = "BruteForceAttempts"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Brute Force Attempts authentiation is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58446, 225, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control286() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("       " & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58671, 17, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator29() As System.Web.UI.WebControls.RequiredFieldValidator
        Dim ctrl As System.Web.UI.WebControls.RequiredFieldValidator = New System.Web.UI.WebControls.RequiredFieldValidator()
        Me.RequiredFieldValidator29 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RequiredFieldValidator29"
        ctrl.ControlToValidate = "SyslogDateFormat"
        ctrl.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        ctrl.ErrorMessage = "Syslog Date Format is a required field"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58688, 208, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control287() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 58896, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As System.Web.UI.WebControls.ValidationSummary
        Dim ctrl As System.Web.UI.WebControls.ValidationSummary = New System.Web.UI.WebControls.ValidationSummary()
        Me.ValidationSummary1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ValidationSummary1"
        ctrl.Height = New System.Web.UI.WebControls.Unit(67.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ShowMessageBox = True
        ctrl.ShowSummary = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 58906, 120, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control288() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                  " & vbCrLf & "       </div>" & vbCrLf & "            </div>" & vbCrLf & "       ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 59026, 64, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ctrl As Telerik.Web.UI.RadAjaxPanel = New Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MainPanel"
        Dim size As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.Width = size
        size = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Percentage)
        ctrl.Height = size
        ctrl.CssClass = "mainPanel"
        Dim literal16 As System.Web.UI.LiteralControl = Me.__BuildControl__control16()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal16)
        Dim headerImage As System.Web.UI.WebControls.Image = Me.__BuildControlImage2()
        parser.AddParsedSubObject(headerImage)
        Dim literal17 As System.Web.UI.LiteralControl = Me.__BuildControl__control17()
        parser.AddParsedSubObject(literal17)
        Dim tabStrip As Telerik.Web.UI.RadTabStrip = Me.__BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        Dim literal26 As System.Web.UI.LiteralControl = Me.__BuildControl__control26()
        parser.AddParsedSubObject(literal26)
        Dim multiPage As Telerik.Web.UI.RadMultiPage = Me.__BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        Dim literal281 As System.Web.UI.LiteralControl = Me.__BuildControl__control281()
        parser.AddParsedSubObject(literal281)
        Dim saveLink As System.Web.UI.WebControls.LinkButton = Me.__BuildControlSaveButton()
        parser.AddParsedSubObject(saveLink)
        Dim literal283 As System.Web.UI.LiteralControl = Me.__BuildControl__control283()
        parser.AddParsedSubObject(literal283)
        Dim saveCloseLink As System.Web.UI.WebControls.LinkButton = Me.__BuildControlSaveCloseButton()
        parser.AddParsedSubObject(saveCloseLink)
        Dim literal285 As System.Web.UI.LiteralControl = Me.__BuildControl__control285()
        parser.AddParsedSubObject(literal285)
        Dim bruteForceValidator As System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator2()
        parser.AddParsedSubObject(bruteForceValidator)
        Dim literal286 As System.Web.UI.LiteralControl = Me.__BuildControl__control286()
        parser.AddParsedSubObject(literal286)
        Dim dateFormatValidator As System.Web.UI.WebControls.RequiredFieldValidator = Me.__BuildControlRequiredFieldValidator29()
        parser.AddParsedSubObject(dateFormatValidator)
        Dim literal287 As System.Web.UI.LiteralControl = Me.__BuildControl__control287()
        parser.AddParsedSubObject(literal287)
        Dim summary As System.Web.UI.WebControls.ValidationSummary = Me.__BuildControlValidationSummary1()
        parser.AddParsedSubObject(summary)
        Dim literal288 As System.Web.UI.LiteralControl = Me.__BuildControl__control288()
        parser.AddParsedSubObject(literal288)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 8362, 50751, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control289() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 59113, 12, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHiddenTitleLogoFileName() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.HiddenTitleLogoFileName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HiddenTitleLogoFileName"
        ctrl.CausesValidation = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59125, 119, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control290() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 59244, 10, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTitleLogoChanged() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.TitleLogoChanged = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TitleLogoChanged"
        ctrl.CausesValidation = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59254, 112, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control291() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" <!-- Used to determine if the user has changed the Title Logo in any way -->" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 59366, 89, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBrandingImageIndex() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.BrandingImageIndex = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BrandingImageIndex"
        ctrl.CausesValidation = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 59455, 114, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control292() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "       " & vbCrLf & "       </div>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 59569, 30, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim ctrl As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = ctrl
        ctrl.ID = "form1"
        Dim literal8 As System.Web.UI.LiteralControl = Me.__BuildControl__control8()
        Dim parser As System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal8)
        Dim scriptManager As Telerik.Web.UI.RadScriptManager = Me.__BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        Dim literal9 As System.Web.UI.LiteralControl = Me.__BuildControl__control9()
        parser.AddParsedSubObject(literal9)
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager = Me.__BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        Dim literal14 As System.Web.UI.LiteralControl = Me.__BuildControl__control14()
        parser.AddParsedSubObject(literal14)
        Dim scriptBlock As Telerik.Web.UI.RadScriptBlock = Me.__BuildControlRadScriptBlock1()
        parser.AddParsedSubObject(scriptBlock)
        Dim literal15 As System.Web.UI.LiteralControl = Me.__BuildControl__control15()
        parser.AddParsedSubObject(literal15)
        Dim panel As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        Dim literal289 As System.Web.UI.LiteralControl = Me.__BuildControl__control289()
        parser.AddParsedSubObject(literal289)
        Dim logoFileNameBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlHiddenTitleLogoFileName()
        parser.AddParsedSubObject(logoFileNameBox)
        Dim literal290 As System.Web.UI.LiteralControl = Me.__BuildControl__control290()
        parser.AddParsedSubObject(literal290)
        Dim logoChangedBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlTitleLogoChanged()
        parser.AddParsedSubObject(logoChangedBox)
        Dim literal291 As System.Web.UI.LiteralControl = Me.__BuildControl__control291()
        parser.AddParsedSubObject(literal291)
        Dim imageIndexBox As System.Web.UI.WebControls.TextBox = Me.__BuildControlBrandingImageIndex()
        parser.AddParsedSubObject(imageIndexBox)
        Dim literal292 As System.Web.UI.LiteralControl = Me.__BuildControl__control292()
        parser.AddParsedSubObject(literal292)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 5567, 54039, False})
        Return ctrl
    End Function

End Class
End Namespace
