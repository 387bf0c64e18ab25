Imports System.IO
Imports System.Security.Cryptography
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports System.Xml.Linq
Imports Telerik.Web.UI

' The System Settings page of the Password Reset Portal's administration area: opens with the stored
' settings in its seven tabs and stores them again on Save and Save & Close.
Partial Public Class admin_passwordresetportal_systemsettings_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' WithEvents on these fields is what lets the Handles clauses below bind to the events of
    ''' SaveButton, RadAjaxManager1 and the other controls.
    ''' </summary>
    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents RadScriptBlock1 As RadScriptBlock
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents Image2 As Image
    Protected WithEvents RadTabStrip1 As RadTabStrip
    Protected WithEvents RadMultiPage1 As RadMultiPage
    Protected WithEvents ActiveDirectoryOptionsPage As RadPageView
    Protected WithEvents ADNoSecurityGroups As RadioButtonList
    Protected WithEvents ShowDomainList As RadioButtonList
    Protected WithEvents EnrollmentEmailDays As RadComboBox
    Protected WithEvents AD_HourRadComboBox As RadComboBox
    Protected WithEvents AD_MinuteRadComboBox As RadComboBox
    Protected WithEvents ADSyncInterval As RadComboBox
    Protected WithEvents APIKeyPage As RadPageView
    Protected WithEvents Label2 As Label
    Protected WithEvents APIKey As TextBox
    Protected WithEvents GenerateNewKeyButton As LinkButton
    Protected WithEvents BrandingPage As RadPageView
    Protected WithEvents CSSFile As RadComboBox
    Protected WithEvents PreviewMobileButton As LinkButton
    Protected WithEvents PreviewDesktopButton As LinkButton
    Protected WithEvents LogoBaseColorDiv As HtmlGenericControl
    Protected WithEvents PasswordstateLogo As HtmlImage
    Protected WithEvents RestoreLogoButton As RadButton
    Protected WithEvents AsyncUpload1 As RadAsyncUpload
    Protected WithEvents galleriesPanel As Panel
    Protected WithEvents RadImageGallery1 As RadImageGallery
    Protected WithEvents ErrorCustomizationsPage As RadPageView
    Protected WithEvents EnrollmentError As RadEditor
    Protected WithEvents SubscriptionError As RadEditor
    Protected WithEvents VerificationPolicyError As RadEditor
    Protected WithEvents MiscellaneousPage As RadPageView
    Protected WithEvents PasswordResetPortalURL As TextBox
    Protected WithEvents ExitReturnURL As TextBox
    Protected WithEvents EventLogMonitor As RadComboBox
    Protected WithEvents Image1 As Image
    Protected WithEvents UseRegExMatchingBadPasswords As RadioButtonList
    Protected WithEvents BruteForceAttempts As TextBox
    Protected WithEvents PasswordExpiryReminderPage As RadPageView
    Protected WithEvents SendReminderEmailDays As CheckBoxList
    Protected WithEvents EmailReminderHour As RadComboBox
    Protected WithEvents EmailReminderMinute As RadComboBox
    Protected WithEvents ExpiringPasswordEmailSubject As TextBox
    Protected WithEvents PasswordResetReminder As RadEditor
    Protected WithEvents ProxyServerPage As RadPageView
    Protected WithEvents SyslogServer As TextBox
    Protected WithEvents SyslogServerPort As TextBox
    Protected WithEvents SyslogDateFormat As TextBox
    Protected WithEvents SyslogFormatButton As ImageButton
    Protected WithEvents SysLogDateExample As Label
    Protected WithEvents SyslogUDP As RadioButtonList
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents SaveCloseButton As LinkButton
    Protected WithEvents RequiredFieldValidator2 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator29 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    ''' <summary>
    ''' Holds the logo file name for the whole post cycle: it is filled from TitleLogo on first load
    ''' or from an AJAX argument, read by PreRender for the preview, and read by SaveSettings.
    ''' </summary>
    Protected WithEvents HiddenTitleLogoFileName As TextBox
    ''' <summary>
    ''' Only RadAjaxManager1_AjaxRequest sets this to "True", and SaveSettings writes TitleLogo only
    ''' when it holds exactly "True", so a logo nobody touched stays as stored.
    ''' </summary>
    Protected WithEvents TitleLogoChanged As TextBox
    ''' <summary>
    ''' SaveSettings reads this as a zero-based index into RadImageGallery1.Items; text that is not
    ''' an integer in range leaves BackgroundImage unchanged.
    ''' </summary>
    Protected WithEvents BrandingImageIndex As TextBox

    ''' <summary>
    ''' An app-relative path resolved with Server.MapPath; the root element holds one child per
    ''' setting, named after a control ID, TitleLogo or BackgroundImage.
    ''' </summary>
    Private Const SettingsFile As String = "~/App_Data/SystemSettings.xml"
    ''' <summary>
    ''' PreRender shows this whenever no logo file name is held.
    ''' </summary>
    Private Const DefaultLogo As String = "~/images/portal-logo.png"

    ' The base colour of each colour scheme: the logo is shown on it, as the portal shows it.
    Private Shared ReadOnly SchemeColors As New Dictionary(Of String, String) From {
        {"default.css", "#1e88e5"}, {"cyan.css", "#00bcd4"}, {"dark-cyan.css", "#00838f"}, {"dark-green.css", "#2e7d32"},
        {"deep-orange.css", "#ff5722"}, {"gray.css", "#757575"}, {"orange.css", "#ff9800"}, {"pink.css", "#e91e63"}}

    ' The controls whose values are stored, each under its own ID.
    Private ReadOnly Property SettingControls As Control()
        Get
            ' Each control's ID is its XML element name, so renaming a control loses its stored
            ' value. Each control must be a TextBox, RadComboBox, RadEditor, CheckBoxList or
            ' RadioButtonList, because GetValue and SetValue cast anything else to RadioButtonList
            ' and throw InvalidCastException.
            Return {ADNoSecurityGroups, ShowDomainList, EnrollmentEmailDays, AD_HourRadComboBox, AD_MinuteRadComboBox, ADSyncInterval,
                    APIKey, CSSFile, EnrollmentError, SubscriptionError, VerificationPolicyError,
                    PasswordResetPortalURL, ExitReturnURL, EventLogMonitor, UseRegExMatchingBadPasswords, BruteForceAttempts,
                    SendReminderEmailDays, EmailReminderHour, EmailReminderMinute, ExpiringPasswordEmailSubject, PasswordResetReminder,
                    SyslogServer, SyslogServerPort, SyslogDateFormat, SyslogUDP}
        End Get
    End Property

    Protected Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Stored values load only on the first request; on a post the controls keep what the user
        ' posted, and loading here would overwrite it.
        If IsPostBack Then Return
        Dim settings = LoadSettings()
        For Each control In SettingControls
            Dim setting = settings.Element(control.ID)
            ' A setting missing from the file leaves the control at its initial value.
            If setting IsNot Nothing Then SetValue(control, setting.Value)
        Next
        ' CStr of a missing element gives Nothing, which the text box reads back as empty, so
        ' PreRender falls back to DefaultLogo. TitleLogo is kept out of SettingControls because
        ' SaveSettings writes it only after a change.
        HiddenTitleLogoFileName.Text = CStr(settings.Element("TitleLogo"))
        Session("BackgroundImage") = CStr(settings.Element("BackgroundImage"))
        ' Fills the example label from the format just loaded.
        ShowSyslogDateExample()
    End Sub

    ' What the page shows follows the controls' values, whichever post changed them.
    Protected Sub Page_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        ' PreRender runs after the click and AJAX handlers, so the swatch, logo and enabled state
        ' show this post's changes. A CSSFile value that is not one of the eight keys makes the
        ' dictionary lookup throw KeyNotFoundException.
        LogoBaseColorDiv.Style("background-color") = SchemeColors(CSSFile.SelectedValue)
        ' The file name is appended to TargetFolder with no separator, so TargetFolder needs its
        ' trailing slash.
        PasswordstateLogo.Src = If(String.IsNullOrEmpty(HiddenTitleLogoFileName.Text), DefaultLogo, AsyncUpload1.TargetFolder & HiddenTitleLogoFileName.Text)
        ' Hour and minute can be edited only while ADSyncInterval's value is "0". Disabling them
        ' does not clear them, and GetValue still saves their SelectedValue.
        AD_HourRadComboBox.Enabled = ADSyncInterval.SelectedValue = "0"
        AD_MinuteRadComboBox.Enabled = AD_HourRadComboBox.Enabled
    End Sub

    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        SaveSettings()
    End Sub

    Protected Sub SaveCloseButton_Click(sender As Object, e As EventArgs) Handles SaveCloseButton.Click
        ' On invalid input the page stays open with its validators showing, instead of saving and
        ' leaving.
        If Not IsValid Then Return
        SaveSettings()
        ' Redirect ends the response, so the save must come first.
        Response.Redirect("~/admin/passwordresetportal/default.aspx")
    End Sub

    ''' <summary>
    ''' An upper bound of 15 gives 16 random bytes. BitConverter writes them as dash-separated hex
    ''' pairs; for example, bytes 0A and FF give "0A-FF". Dropping the dashes leaves 32 uppercase
    ''' hex digits. The key only reaches the text box here; it is stored on Save, because APIKey is
    ''' in SettingControls.
    ''' </summary>
    Protected Sub GenerateNewKeyButton_Click(sender As Object, e As EventArgs) Handles GenerateNewKeyButton.Click
        Dim key(15) As Byte
        Using random = RandomNumberGenerator.Create()
            random.GetBytes(key)
        End Using
        APIKey.Text = BitConverter.ToString(key).Replace("-", "")
    End Sub

    Protected Sub SyslogFormatButton_Click(sender As Object, e As ImageClickEventArgs) Handles SyslogFormatButton.Click
        ' Lets the user check a changed format without saving it.
        ShowSyslogDateExample()
    End Sub

    Protected Sub PreviewMobileButton_Click(sender As Object, e As EventArgs) Handles PreviewMobileButton.Click
        ' Pixel width and height of the popup: 375 by 667 gives a phone-sized window, and
        ' PreviewDesktopButton's 1280 by 800 gives a desktop one.
        OpenPortalPreview(375, 667)
    End Sub

    Protected Sub PreviewDesktopButton_Click(sender As Object, e As EventArgs) Handles PreviewDesktopButton.Click
        OpenPortalPreview(1280, 800)
    End Sub

    ' The argument is the file name of the new logo in the upload folder; empty restores the default logo.
    Protected Sub RadAjaxManager1_AjaxRequest(sender As Object, e As AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        ' This only records the choice: PreRender previews it, and SaveSettings stores it, storing
        ' an empty name as an empty TitleLogo.
        HiddenTitleLogoFileName.Text = e.Argument
        ' Marks the logo as changed so that SaveSettings writes TitleLogo. The text box keeps
        ' "True" across later posts, so every later save on this page writes the logo again.
        TitleLogoChanged.Text = "True"
    End Sub

    Private Sub ShowSyslogDateExample()
        Try
            ' An empty format falls back to the general "G" pattern. A single letter that is not a
            ' standard specifier, such as "Q", throws the FormatException caught below.
            SysLogDateExample.Text = Date.Now.ToString(SyslogDateFormat.Text)
        Catch ex As FormatException
            SysLogDateExample.Text = "The date format is not valid"
        End Try
    End Sub

    ''' <summary>
    ''' Opens the portal in a popup of the given pixel size through a startup script, or shows an
    ''' alert when no portal URL has been entered.
    ''' </summary>
    Private Sub OpenPortalPreview(width As Integer, height As Integer)
        Dim script = "alert('Please enter the URL of the Password Reset Portal on the Miscellaneous tab first.');"
        If PasswordResetPortalURL.Text.Trim() <> "" Then
            ' JavaScriptStringEncode with True wraps the URL in double quotes and escapes quotes
            ' and backslashes, so the URL stays a single string literal inside the script.
            script = String.Format("window.open({0}, '_blank', 'width={1},height={2},resizable=yes,scrollbars=yes');",
                                   HttpUtility.JavaScriptStringEncode(PasswordResetPortalURL.Text.Trim(), True), width, height)
        End If
        ' ScriptManager's registration runs the script once the response loads, for a full or a
        ' partial post. The fixed key allows one preview script per response, and True adds the
        ' script tags.
        ScriptManager.RegisterStartupScript(Me, GetType(admin_passwordresetportal_systemsettings_default), "PortalPreview", script, True)
    End Sub

    Private Function LoadSettings() As XElement
        Dim file = Server.MapPath(SettingsFile)
        ' A missing file gives an empty SystemSettings root, so the page opens with control
        ' defaults and the first save creates the file.
        Return If(IO.File.Exists(file), XElement.Load(file), New XElement("SystemSettings"))
    End Function

    Private Sub SaveSettings()
        ' Starts from the stored file rather than a new root, so elements not written below
        ' survive the save, such as an unchanged TitleLogo or BackgroundImage.
        Dim settings = LoadSettings()
        For Each control In SettingControls
            ' SetElementValue replaces the element's value, or adds the element if it is absent.
            settings.SetElementValue(control.ID, GetValue(control))
        Next
        If TitleLogoChanged.Text = "True" Then settings.SetElementValue("TitleLogo", HiddenTitleLogoFileName.Text)
        Dim index As Integer
        ' The range check guards the list indexer; for example, with 3 images only "0" to "2"
        ' pass.
        If Integer.TryParse(BrandingImageIndex.Text, index) AndAlso index >= 0 AndAlso index < RadImageGallery1.Items.Count Then
            ' Only the file name is kept; for example, an ImageUrl ending in "/b.jpg" stores
            ' "b.jpg". Session and the file get the same name.
            Session("BackgroundImage") = Path.GetFileName(RadImageGallery1.Items(index).ImageUrl)
            settings.SetElementValue("BackgroundImage", Session("BackgroundImage"))
        End If
        ' Overwrites the whole file with the merged root.
        settings.Save(Server.MapPath(SettingsFile))
    End Sub

    Private Shared Function GetValue(control As Control) As String
        ' The type tests run in this order, and anything that passes none of them is taken as a
        ' RadioButtonList.
        If TypeOf control Is TextBox Then Return DirectCast(control, TextBox).Text
        If TypeOf control Is RadComboBox Then Return DirectCast(control, RadComboBox).SelectedValue
        If TypeOf control Is RadEditor Then Return DirectCast(control, RadEditor).Content
        If TypeOf control Is CheckBoxList Then
            ' Each item's Selected becomes True or False in item order; for example, three items
            ' with only the second ticked give "False,True,False".
            Return String.Join(",", DirectCast(control, CheckBoxList).Items.Cast(Of ListItem)().Select(Function(item) item.Selected))
        End If
        Return DirectCast(control, RadioButtonList).SelectedValue
    End Function

    Private Shared Sub SetValue(control As Control, value As String)
        If TypeOf control Is TextBox Then
            DirectCast(control, TextBox).Text = value
        ElseIf TypeOf control Is RadComboBox Then
            DirectCast(control, RadComboBox).SelectedValue = value
        ElseIf TypeOf control Is RadEditor Then
            DirectCast(control, RadEditor).Content = value
        ElseIf TypeOf control Is CheckBoxList Then
            ' Reverses GetValue's comma list. Math.Min limits it to the overlap, so with
            ' "True,False" and three items the third item keeps its current state. Boolean.Parse
            ' accepts only True or False, in any case.
            Dim ticked = value.Split(","c)
            Dim items = DirectCast(control, CheckBoxList).Items
            For index = 0 To Math.Min(ticked.Length, items.Count) - 1
                items(index).Selected = Boolean.Parse(ticked(index))
            Next
        Else
            DirectCast(control, RadioButtonList).SelectedValue = value
        End If
    End Sub
End Class
