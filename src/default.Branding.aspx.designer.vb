Namespace ASP
    Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
        Inherits Global.admin_passwordresetportal_systemsettings_default

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Orange"
            __ctrl.Value = "orange.css"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30719, 60, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control163() As Global.Telerik.Web.UI.RadComboBoxItem
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem = New Global.Telerik.Web.UI.RadComboBoxItem()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.Text = "Pink"
            __ctrl.Value = "pink.css"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30817, 56, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control155(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
            Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control156()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control157()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control158()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control159()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control160()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control161()
            __ctrl.Add(__ctrl6)
            Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control162()
            __ctrl.Add(__ctrl7)
            Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control163()
            __ctrl.Add(__ctrl8)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlCSSFile() As Global.Telerik.Web.UI.RadComboBox
            Dim __ctrl As Global.Telerik.Web.UI.RadComboBox = New Global.Telerik.Web.UI.RadComboBox()
            Me.CSSFile = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CSSFile"
            __ctrl.Skin = "Metro"
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(180.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.AutoPostBack = True
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: 3px !important;")
            Me.__BuildControl__control155(__ctrl.Items)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29886, 1081, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control164() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                             &nbsp;&nbsp;" & vbCrLf & "                             ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30967, 74, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control165() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Preview Mobile")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31141, 14, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPreviewMobileButton() As Global.System.Web.UI.WebControls.LinkButton
            Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
            Me.PreviewMobileButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PreviewMobileButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.CausesValidation = False
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control165()
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31041, 131, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control166() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31172, 6, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control167() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("Preview Desktop")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31279, 15, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPreviewDesktopButton() As Global.System.Web.UI.WebControls.LinkButton
            Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton = New Global.System.Web.UI.WebControls.LinkButton()
            Me.PreviewDesktopButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PreviewDesktopButton"
            __ctrl.CssClass = "stLink2"
            __ctrl.CausesValidation = False
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control167()
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31178, 133, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control168() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
                "                              <br /><br />" & vbCrLf &
                "                                If you would like to customize certain CSS for the Password Reset Portal site, you can by creating a file called <strong>custom.css</strong> and placing it in the <strong>/content/assets/css/global</strong> folder within your Password Reset Portal folder. " & vbCrLf &
                "                                <br /><br />" & vbCrLf &
                "                                You may also need to include the '!important' rule on your css styling, so they take precedence over existing styling in the Password Reset Portal Site. " & vbCrLf &
                vbCrLf &
                "                             </fieldset>" & vbCrLf &
                vbCrLf &
                "                         <br />" & vbCrLf &
                vbCrLf &
                "                        <fieldset style=""height: 100%;"">" & vbCrLf &
                "                        <legend class=""title"">Portal Logo</legend>" & vbCrLf &
                " " & vbCrLf &
                "                            You can upload a new logo for the portal below (Recommended size = 360W x 75H, and either .png .gif or .jpg format)" & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                "                            Please note that your Passwordstate web site must have 'Anonymous' authentication enabled in IIS for this to work - which is the default setting. For other options, please refer to the Security Administrator's Manual under the Help menu - look in section Password Reset Portal Administration -> System Settings." & vbCrLf &
                "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 31311, 1335, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control169() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32762, 34, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlPasswordstateLogo() As Global.System.Web.UI.HtmlControls.HtmlImage
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage = New Global.System.Web.UI.HtmlControls.HtmlImage()
            Me.PasswordstateLogo = __ctrl
            __ctrl.ID = "PasswordstateLogo"
            __ctrl.Src = ""
            __ctrl.Alt = "Passwordstate Home Page"
            __ctrl.Border = 0
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32796, 93, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control170() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32889, 30, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlLogoBaseColorDiv() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.LogoBaseColorDiv = __ctrl
            __ctrl.ID = "LogoBaseColorDiv"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding: 10px; border: 1px; margin-top: 5px; margin-bottom: 25px;")
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control169()
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlImage
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlPasswordstateLogo()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control170()
            __parser.AddParsedSubObject(__ctrl3)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32646, 279, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control171() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32925, 32, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRestoreLogoButton() As Global.Telerik.Web.UI.RadButton
            Dim __ctrl As Global.Telerik.Web.UI.RadButton = New Global.Telerik.Web.UI.RadButton()
            Me.RestoreLogoButton = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "RestoreLogoButton"
            __ctrl.Skin = "Metro"
            __ctrl.Text = "Restore Default Logo"
            __ctrl.OnClientClicked = "restoreButton1Pressed"
            __ctrl.CausesValidation = False
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-right: 5px; float: left;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32957, 223, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control172() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33180, 32, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control173(ByVal __ctrl As Global.Telerik.Web.UI.AsyncUploadStrings)
            __ctrl.Select = "Upload New Logo"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAsyncUpload1() As Global.Telerik.Web.UI.RadAsyncUpload
            Dim __ctrl As Global.Telerik.Web.UI.RadAsyncUpload = New Global.Telerik.Web.UI.RadAsyncUpload()
            Me.AsyncUpload1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "AsyncUpload1"
            __ctrl.Skin = "Metro"
            __ctrl.OnClientFileUploadFailed = "onUploadFailed"
            __ctrl.OnClientFileSelected = "onFileSelected"
            __ctrl.OnClientFileUploaded = "onFileUploaded1"
            __ctrl.OnClientFileUploadRemoved = "OnFileUploadRemoved1"
            __ctrl.MaxFileInputsCount = 1
            __ctrl.AllowedFileExtensions = New String() {".png", ".gif", ".jpg", ".jpeg"}
            __ctrl.TemporaryFileExpiration = Global.System.TimeSpan.Parse("00:05:00")
            __ctrl.TargetFolder = "~/images/logos/"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left;")
            Me.__BuildControl__control173(__ctrl.Localization)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33212, 523, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control174() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
                "                        " & vbCrLf &
                "                        </fieldset>" & vbCrLf &
                vbCrLf &
                "                        <br />" & vbCrLf &
                vbCrLf &
                "                        <fieldset style=""height: 100%;"">" & vbCrLf &
                "                        <legend class=""title"">Background Image</legend>" & vbCrLf &
                "                                  Please select the background image you would like to show on the Password Reset Portal.                    " & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                "                            <div class=""wrap demo-container size-medium"">" & vbCrLf &
                "                                <div class=""galleries"">" & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33735, 585, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control175() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34387, 42, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control176(ByVal __ctrl As Global.Telerik.Web.UI.ImageGalleryImageAreaSettings)
            __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(500.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ShowNextPrevImageButtons = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control178(ByVal __ctrl As Global.Telerik.Web.UI.ImageGalleryClientEvents)
            __ctrl.OnNavigating = "imageNavigate"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control177(ByVal __ctrl As Global.Telerik.Web.UI.ImageGalleryClientSettings)
            Me.__BuildControl__control178(__ctrl.ClientEvents)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadImageGallery1() As Global.Telerik.Web.UI.RadImageGallery
            Dim __ctrl As Global.Telerik.Web.UI.RadImageGallery = New Global.Telerik.Web.UI.RadImageGallery()
            Me.RadImageGallery1 = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.RenderMode = Global.Telerik.Web.UI.RenderMode.Lightweight
            __ctrl.ID = "RadImageGallery1"
            __ctrl.DisplayAreaMode = CType(1, Global.Telerik.Web.UI.ImageGalleryDisplayAreaMode)
            __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(870.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.Visible = True
            __ctrl.ImagesFolderPath = "/images/passwordresetportal"
            Me.__BuildControl__control176(__ctrl.ImageAreaSettings)
            Me.__BuildControl__control177(__ctrl.ClientSettings)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34429, 592, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control179() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35021, 38, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlgalleriesPanel() As Global.System.Web.UI.WebControls.Panel
            Dim __ctrl As Global.System.Web.UI.WebControls.Panel = New Global.System.Web.UI.WebControls.Panel()
            Me.galleriesPanel = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "galleriesPanel"
            __ctrl.CssClass = "galleries"
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control175()
            Dim __ctrl2 As Global.Telerik.Web.UI.RadImageGallery
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlRadImageGallery1()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control179()
            __parser.AddParsedSubObject(__ctrl3)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 34320, 751, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control180() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
                "                                </div>" & vbCrLf &
                "                            </div>" & vbCrLf &
                "                        </fieldset>" & vbCrLf &
                "                        <br />" & vbCrLf &
                "                    </div>" & vbCrLf &
                "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35071, 191, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlBrandingPage() As Global.Telerik.Web.UI.RadPageView
            Dim __ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
            Me.BrandingPage = __ctrl
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "BrandingPage"
            Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control154()
            Dim __ctrl10 As Global.Telerik.Web.UI.RadButton
            Dim __ctrl11 As Global.System.Web.UI.LiteralControl
            Dim __ctrl12 As Global.Telerik.Web.UI.RadAsyncUpload
            Dim __ctrl13 As Global.System.Web.UI.LiteralControl
            Dim __ctrl14 As Global.System.Web.UI.WebControls.Panel
            Dim __ctrl15 As Global.System.Web.UI.LiteralControl
            Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBox
            Dim __ctrl3 As Global.System.Web.UI.LiteralControl
            Dim __ctrl4 As Global.System.Web.UI.WebControls.LinkButton
            Dim __ctrl5 As Global.System.Web.UI.LiteralControl
            Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton
            Dim __ctrl7 As Global.System.Web.UI.LiteralControl
            Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl9 As Global.System.Web.UI.LiteralControl
            Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControlCSSFile()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control164()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControlPreviewMobileButton()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControl__control166()
            __parser.AddParsedSubObject(__ctrl5)
            __ctrl6 = Me.__BuildControlPreviewDesktopButton()
            __parser.AddParsedSubObject(__ctrl6)
            __ctrl7 = Me.__BuildControl__control168()
            __parser.AddParsedSubObject(__ctrl7)
            __ctrl8 = Me.__BuildControlLogoBaseColorDiv()
            __parser.AddParsedSubObject(__ctrl8)
            __ctrl9 = Me.__BuildControl__control171()
            __parser.AddParsedSubObject(__ctrl9)
            __ctrl10 = Me.__BuildControlRestoreLogoButton()
            __parser.AddParsedSubObject(__ctrl10)
            __ctrl11 = Me.__BuildControl__control172()
            __parser.AddParsedSubObject(__ctrl11)
            __ctrl12 = Me.__BuildControlAsyncUpload1()
            __parser.AddParsedSubObject(__ctrl12)
            __ctrl13 = Me.__BuildControl__control174()
            __parser.AddParsedSubObject(__ctrl13)
            __ctrl14 = Me.__BuildControlgalleriesPanel()
            __parser.AddParsedSubObject(__ctrl14)
            __ctrl15 = Me.__BuildControl__control180()
            __parser.AddParsedSubObject(__ctrl15)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29245, 6039, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control181() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
                "                <!-- End of Branding Tab -->" & vbCrLf &
                vbCrLf &
                "                <!-- Beginning of Error Customizations Tab -->" & vbCrLf &
                "                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35284, 130, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control182() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf &
                "                    <div style=""padding: 10px;"">" & vbCrLf &
                "                    <br />" & vbCrLf &
                "                         Please customize the text presented to users on the various portal screens below." & vbCrLf &
                "                        <br /><br />" & vbCrLf &
                "                        <fieldset style=""height: 100%;"">" & vbCrLf &
                "                        <legend class=""title"">Enrollment Error Screen</legend>" & vbCrLf &
                "                            The following text will be visible to the user if they try and use the Password Reset Portal feature, but they have not finished the initial enrollment process for their domain account.                                                                                  " & vbCrLf &
                "                            <br /><br />" & vbCrLf &
                "                            <strong>Enrollment Error</strong>" & vbCrLf &
                "                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35479, 794, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control184() As Global.Telerik.Web.UI.EditorToolGroup
            Dim __ctrl As Global.Telerik.Web.UI.EditorToolGroup = New Global.Telerik.Web.UI.EditorToolGroup()
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control183(ByVal __ctrl As Global.Telerik.Web.UI.EditorToolGroupCollection)
            Dim __ctrl1 As Global.Telerik.Web.UI.EditorToolGroup = Me.__BuildControl__control184()
            __ctrl.Add(__ctrl1)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control186() As Global.Telerik.Web.UI.EditorCssFile
            Dim __ctrl As Global.Telerik.Web.UI.EditorCssFile = New Global.Telerik.Web.UI.EditorCssFile()
            __ctrl.Value = "~/App_Themes/EditorContentArea.css"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control185(ByVal __ctrl As Global.Telerik.Web.UI.EditorCssFileCollection)
            Dim __ctrl1 As Global.Telerik.Web.UI.EditorCssFile = Me.__BuildControl__control186()
            __ctrl.Add(__ctrl1)
        End Sub

    End Class
End Namespace
