Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Xml.Linq
Imports AngleSharp.Dom
Imports AngleSharp.Html.Dom
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Imports Xunit

' The tests share the site's one settings store, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests drive the settings page through PageVisit and read their results either from the page
''' that comes back or from the settings XML file. The last two tests use a headless browser,
''' because what they check happens only when the page's own script runs. Several tests save a valid
''' page first, so that the file holds a known state before the step under test.
''' </summary>
Public Class SystemSettingsTests
    ''' <summary>
    ''' Uploaded logos land in this folder under the site root, and the upload tests look for their
    ''' files here by name.
    ''' </summary>
    Private Shared ReadOnly PortalLogos As String = Path.Combine(PageVisit.Root, "images", "logos")

    ' Opens the page with the two required fields filled, as they are once saved.
    Private Shared Async Function OpenValidAsync() As Task(Of PageVisit)
        ' OpenAsync makes a fresh client with no cookie, so each visit starts its own session and
        ' sees only what the store holds.
        Dim visit = Await PageVisit.OpenAsync()
        ' These are the two fields whose emptiness makes Save write nothing (see the theory
        ' below), so filling them lets a test's Save reach the file.
        visit.Input("BruteForceAttempts").Value = "5"
        visit.Input("SyslogDateFormat").Value = "yyyy-MM-dd"
        Return visit
    End Function

    Private Shared Function StoredSetting(name As String) As String
        ' The file is loaded afresh on each call, so it reflects the server's latest write; the
        ' setting is the root's child element of that name.
        Return CStr(XElement.Load(PageVisit.SettingsFile).Element(name))
    End Function

    Private Shared Function VisibleViews(visit As PageVisit) As String()
        ' A view counts as shown only when it has no style attribute; any inline style counts it
        ' as hidden, and the ids come back in document order.
        Return visit.Page.QuerySelectorAll("#RadMultiPage1 > .rmpView").
            Where(Function(view) Not view.HasAttribute("style")).Select(Function(view) view.Id).ToArray()
    End Function

    <Fact>
    Public Async Function PageOpensWithSevenTabsEachShowingItsControls() As Task
        Dim visit = Await PageVisit.OpenAsync()

        ' The tab captions are read from the strip's anchors and must match this exact sequence.
        Assert.Equal({"Active Directory Options", "API", "Branding", "Error Customizations", "Miscellaneous", "Password Expiry Reminder Template", "Syslog Server"},
                     visit.Page.QuerySelectorAll("#RadTabStrip1 a").Select(Function(tab) tab.TextContent))
        ' Each view id maps to the control ids that must sit inside it; the assertion below
        ' compares Keys as a sequence, so this key order is also the expected view order.
        Dim controls = New Dictionary(Of String, String()) From {
            {"ActiveDirectoryOptionsPage", {"ADNoSecurityGroups", "ShowDomainList", "EnrollmentEmailDays", "AD_HourRadComboBox", "AD_MinuteRadComboBox", "ADSyncInterval"}},
            {"APIKeyPage", {"APIKey", "GenerateNewKeyButton"}},
            {"BrandingPage", {"CSSFile", "PreviewMobileButton", "PreviewDesktopButton", "PasswordstateLogo", "RestoreLogoButton", "AsyncUpload1", "RadImageGallery1"}},
            {"ErrorCustomizationsPage", {"EnrollmentError", "SubscriptionError", "VerificationPolicyError"}},
            {"MiscellaneousPage", {"PasswordResetPortalURL", "ExitReturnURL", "EventLogMonitor", "UseRegExMatchingBadPasswords", "BruteForceAttempts"}},
            {"PasswordExpiryReminderPage", {"SendReminderEmailDays", "EmailReminderHour", "EmailReminderMinute", "ExpiringPasswordEmailSubject", "PasswordResetReminder"}},
            {"ProxyServerPage", {"SyslogServer", "SyslogServerPort", "SyslogDateFormat", "SyslogFormatButton", "SysLogDateExample", "SyslogUDP"}}}
        Assert.Equal(controls.Keys, visit.Page.QuerySelectorAll("#RadMultiPage1 > .rmpView").Select(Function(view) view.Id))
        For Each view In controls
            For Each id In view.Value
                ' The descendant selector proves the control lies inside its own view, not merely
                ' somewhere on the page.
                Assert.NotNull(visit.Page.QuerySelector("#" & view.Key & " #" & id))
            Next
        Next
        Assert.Equal({"ActiveDirectoryOptionsPage"}, VisibleViews(visit))
        ' The page's string resource: its client script, around the values the page writes into it.
        Dim script = String.Join(vbLf, visit.Page.Scripts.Select(Function(s) s.Text))
        ' Every script block on the page is joined into one string, so each substring check passes
        ' whichever block holds the text.
        Assert.Contains("var imageGallery = $find('RadImageGallery1');", script)
        Assert.Contains("return document.getElementById('BrandingImageIndex');", script)
        Assert.Contains("$find('RadAjaxManager1').ajaxRequest(fileName);", script)
        ' Only the presence of each function's declaration is checked, not its body.
        For Each name In {"checkPageValid", "restoreButton1Pressed", "onFileSelected", "onFileUploaded1", "onUploadFailed", "OnFileUploadRemoved1", "imageNavigate", "pageLoad"}
            Assert.Contains("function " & name & "(", script)
        Next
    End Function

    <Fact>
    Public Async Function SaveStoresEveryTabAndTheReopenedPageShowsIt() As Task
        Dim visit = Await PageVisit.OpenAsync()
        ' The interval 0 is posted with its own event target first, so that the hour and minute
        ' lists come back enabled; FormContent leaves disabled elements out, and they would then
        ' post nothing on Save.
        visit.Choice("ADSyncInterval").Value = "0"
        Await visit.PostAsync("ADSyncInterval")
        visit.Input("ADNoSecurityGroups_0").IsChecked = True
        visit.Input("ADNoSecurityGroups_1").IsChecked = False
        visit.Input("ShowDomainList_0").IsChecked = True
        visit.Choice("EnrollmentEmailDays").Value = "7"
        visit.Choice("AD_HourRadComboBox").Value = "13"
        visit.Choice("AD_MinuteRadComboBox").Value = "25"
        visit.Input("APIKey").Value = "0123456789ABCDEF"
        visit.Choice("CSSFile").Value = "dark-green.css"
        ' The setter writes URI-escaped HTML into the hidden input, and the reopened page's
        ' textarea must show it decoded, as asserted below.
        visit.EditorHtml("EnrollmentError") = "<b>Enrol</b> first"
        visit.EditorHtml("SubscriptionError") = "<i>Expired</i>"
        visit.EditorHtml("VerificationPolicyError") = "<p>No policy</p>"
        visit.Input("PasswordResetPortalURL").Value = "https://portal.example/reset"
        visit.Input("ExitReturnURL").Value = "https://intranet.example/"
        visit.Choice("EventLogMonitor").Value = "30"
        visit.Input("UseRegExMatchingBadPasswords_0").IsChecked = True
        visit.Input("BruteForceAttempts").Value = "7"
        ' Days 0 and 3 of the five are checked, so the reopened pattern True, False, False, True,
        ' False catches both lost and extra days.
        visit.Input("SendReminderEmailDays_0").IsChecked = True
        visit.Input("SendReminderEmailDays_3").IsChecked = True
        visit.Choice("EmailReminderHour").Value = "09"
        visit.Choice("EmailReminderMinute").Value = "45"
        visit.Input("ExpiringPasswordEmailSubject").Value = "Your password expires in [Days] days"
        visit.EditorHtml("PasswordResetReminder") = "Hi [FirstName], <b>soon</b>"
        visit.Input("SyslogServer").Value = "syslog.example"
        visit.Input("SyslogServerPort").Value = "1514"
        visit.Input("SyslogDateFormat").Value = "dd/MM/yyyy HH:mm"
        visit.Input("SyslogUDP_1").IsChecked = True
        ' The strip's hidden input holds the selected tab index; 6 is the seventh tab, Syslog
        ' Server, so after the post ProxyServerPage is expected to be the only view shown.
        visit.Page.QuerySelector(Of IHtmlInputElement)("#RadTabStrip1 input").Value = "6"

        Await visit.PostAsync("SaveButton")
        Assert.Equal({"ProxyServerPage"}, VisibleViews(visit))
        ' A new visit has no session, so every value it shows must come from the stored file.
        Dim reopened = Await PageVisit.OpenAsync()

        Dim page = reopened.Page
        Assert.True(reopened.Input("ADNoSecurityGroups_0").IsChecked)
        Assert.True(reopened.Input("ShowDomainList_0").IsChecked)
        Assert.Equal({"7", "13", "25", "dark-green.css", "30", "09", "45"},
                     {"EnrollmentEmailDays", "AD_HourRadComboBox", "AD_MinuteRadComboBox", "CSSFile", "EventLogMonitor", "EmailReminderHour", "EmailReminderMinute"}.Select(Function(id) reopened.Choice(id).Value))
        Assert.Equal({"0123456789ABCDEF", "https://portal.example/reset", "https://intranet.example/", "7", "Your password expires in [Days] days", "syslog.example", "1514", "dd/MM/yyyy HH:mm"},
                     {"APIKey", "PasswordResetPortalURL", "ExitReturnURL", "BruteForceAttempts", "ExpiringPasswordEmailSubject", "SyslogServer", "SyslogServerPort", "SyslogDateFormat"}.Select(Function(id) reopened.Input(id).Value))
        Assert.Equal({"<b>Enrol</b> first", "<i>Expired</i>", "<p>No policy</p>", "Hi [FirstName], <b>soon</b>"},
                     {"EnrollmentError", "SubscriptionError", "VerificationPolicyError", "PasswordResetReminder"}.Select(Function(id) reopened.EditorHtml(id)))
        Assert.True(reopened.Input("UseRegExMatchingBadPasswords_0").IsChecked)
        Assert.Equal({True, False, False, True, False}, Enumerable.Range(0, 5).Select(Function(day) reopened.Input("SendReminderEmailDays_" & day).IsChecked))
        Assert.True(reopened.Input("SyslogUDP_1").IsChecked)
    End Function

    <Fact>
    Public Async Function SaveAndCloseSavesAndGoesToThePortalAdministration() As Task
        Dim visit = Await OpenValidAsync()
        visit.Input("SyslogServer").Value = "closing.example"

        ' The client does not follow redirects, so the 302 and its Location can be checked
        ' directly; ReadAsync parses only success responses, so Page stays the earlier document.
        Await visit.PostAsync("SaveCloseButton")

        Assert.Equal(Net.HttpStatusCode.Found, visit.Response.StatusCode)
        Assert.EndsWith("/admin/passwordresetportal/default.aspx", visit.Response.Headers.Location.OriginalString)
        ' Reading the file proves the save happened before the redirect was sent.
        Assert.Equal("closing.example", StoredSetting("SyslogServer"))
    End Function

    <Theory>
    <InlineData("BruteForceAttempts")>
    <InlineData("SyslogDateFormat")>
    Public Async Function SaveAndCloseWithARequiredFieldEmptyWritesNothing(field As String) As Task
        Dim saved = Await OpenValidAsync()
        ' A valid save first, then a snapshot of the file's text, so that the final comparison
        ' shows the refused post left the file as it was.
        Await saved.PostAsync("SaveButton")
        Dim stored = File.ReadAllText(PageVisit.SettingsFile)
        Dim visit = Await OpenValidAsync()
        visit.Input("SyslogServer").Value = "unsaved.example"
        visit.Input(field).Value = ""

        Await visit.PostAsync("SaveCloseButton")

        ' A refused Save And Close answers 200 with the page, not the 302 to the portal
        ' administration.
        Assert.Equal(Net.HttpStatusCode.OK, visit.Response.StatusCode)
        Assert.Equal(stored, File.ReadAllText(PageVisit.SettingsFile))
    End Function

    <Fact>
    Public Async Function GenerateNewKeyShowsANewRandomKeyKeptOnlyOnSave() As Task
        Dim visit = Await OpenValidAsync()
        ' Saving first puts a known key in the store before any key is generated.
        Await visit.PostAsync("SaveButton")

        ' Each generate post returns a page with a new key in the input, and the next post sends
        ' that page's form, because FormContent reads the current Page.
        Await visit.PostAsync("GenerateNewKeyButton")
        Dim first = visit.Input("APIKey").Value
        Await visit.PostAsync("GenerateNewKeyButton")
        Dim second = visit.Input("APIKey").Value

        Assert.Matches("^[0-9A-F]{32}$", first)
        Assert.Matches("^[0-9A-F]{32}$", second)
        Assert.NotEqual(first, second)
        ' Generating leaves the file alone; only the following Save writes the key shown.
        Assert.NotEqual(second, StoredSetting("APIKey"))
        Await visit.PostAsync("SaveButton")
        Assert.Equal(second, StoredSetting("APIKey"))
    End Function

    <Fact>
    Public Async Function SyslogDateExampleFollowsTheFormatOnOpenAndOnRefresh() As Task
        Dim visit = Await OpenValidAsync()
        Await visit.PostAsync("SaveButton")
        Dim reopened = Await PageVisit.OpenAsync()
        ' The example must show today's date in yyyy-MM-dd, the format OpenValidAsync saved.
        Assert.Equal(Date.Now.ToString("yyyy-MM-dd"), reopened.Page.GetElementById("SysLogDateExample").TextContent)

        reopened.Input("SyslogDateFormat").Value = "dd.MM.yyyy"
        ' The format button is an image button, so it is posted by its name with .x and .y
        ' coordinates, not through __EVENTTARGET.
        Await reopened.ClickImageAsync("SyslogFormatButton")

        Assert.Equal(Date.Now.ToString("dd.MM.yyyy"), reopened.Page.GetElementById("SysLogDateExample").TextContent)
    End Function

    <Fact>
    Public Async Function SyslogDateExampleTellsOfAFormatThatIsNotValid() As Task
        Dim visit = Await OpenValidAsync()
        ' A lone % is not a format that .NET date formatting accepts, so the page must show its
        ' message instead of an example.
        visit.Input("SyslogDateFormat").Value = "%"

        Await visit.ClickImageAsync("SyslogFormatButton")

        Assert.Equal("The date format is not valid", visit.Page.GetElementById("SysLogDateExample").TextContent)
    End Function

    <Fact>
    Public Async Function OnceADayTimeCanBeChosenOnlyWhileTheIntervalIsOnceADay() As Task
        Dim visit = Await OpenValidAsync()
        visit.Choice("AD_HourRadComboBox").Value = "06"
        ' The hour 06 is still enabled when the interval post goes out, so the server receives it;
        ' after that the disabled lists send nothing, so the final check shows the server kept 06
        ' on its own.
        visit.Choice("ADSyncInterval").Value = "120"

        Await visit.PostAsync("ADSyncInterval")
        Assert.True(visit.Choice("AD_HourRadComboBox").IsDisabled)
        Assert.True(visit.Choice("AD_MinuteRadComboBox").IsDisabled)
        Await visit.PostAsync("SaveButton")
        Dim reopened = Await PageVisit.OpenAsync()
        ' Reopened from the store, the disabled state follows the saved interval of 120.
        Assert.True(reopened.Choice("AD_HourRadComboBox").IsDisabled)

        reopened.Choice("ADSyncInterval").Value = "0"
        Await reopened.PostAsync("ADSyncInterval")
        Assert.False(reopened.Choice("AD_HourRadComboBox").IsDisabled)
        Assert.False(reopened.Choice("AD_MinuteRadComboBox").IsDisabled)
        ' The hour chosen before survives the time the combo box was disabled and posted nothing.
        Assert.Equal("06", reopened.Choice("AD_HourRadComboBox").Value)
    End Function

    <Fact>
    Public Async Function ColourSchemeColoursTheBoxAroundTheLogo() As Task
        Dim visit = Await OpenValidAsync()
        visit.Choice("CSSFile").Value = "orange.css"
        Await visit.PostAsync("CSSFile")
        ' The orange style is kept to compare with the pink one; both come from server posts of
        ' the scheme list.
        Dim orange = visit.Page.GetElementById("LogoBaseColorDiv").GetAttribute("style")
        visit.Choice("CSSFile").Value = "pink.css"

        Await visit.PostAsync("CSSFile")

        Dim pink = visit.Page.GetElementById("LogoBaseColorDiv").GetAttribute("style")
        ' The style must contain a six-digit lower-case hex colour written with no space after the
        ' colon.
        Assert.Matches("background-color:#[0-9a-f]{6}", pink)
        Assert.NotEqual(orange, pink)
    End Function

    <Theory>
    <InlineData("PreviewMobileButton", 375, 667)>
    <InlineData("PreviewDesktopButton", 1280, 800)>
    Public Async Function PreviewOpensThePortalInAWindowOfItsSize(button As String, width As Integer, height As Integer) As Task
        Dim visit = Await OpenValidAsync()
        visit.Input("PasswordResetPortalURL").Value = "https://portal.example/reset"

        Await visit.PostAsync(button)

        ' The whole returned HTML is searched for the start of the window.open call with the URL
        ' and the button's size; any further window features are not checked.
        Assert.Contains(String.Format("window.open(""https://portal.example/reset"", '_blank', 'width={0},height={1},", width, height), visit.Page.DocumentElement.OuterHtml)
    End Function

    <Fact>
    Public Async Function PreviewWithoutThePortalUrlAsksForItAndOpensNothing() As Task
        Dim visit = Await OpenValidAsync()
        visit.Input("PasswordResetPortalURL").Value = ""

        Await visit.PostAsync("PreviewMobileButton")

        Dim html = visit.Page.DocumentElement.OuterHtml
        Assert.Contains("alert('Please enter the URL of the Password Reset Portal on the Miscellaneous tab first.');", html)
        ' With the URL empty, the page must carry the alert and no window.open call at all.
        Assert.DoesNotContain("window.open(", html)
    End Function

    <Fact>
    Public Async Function UploadedLogoShowsAtOnceAndIsStoredOnSave() As Task
        Dim visit = Await OpenValidAsync()

        ' The event target and argument mimic the page script's ajaxRequest(fileName) after an
        ' upload, and the file goes out as the AsyncUpload1 part.
        Await visit.PostAsync("RadAjaxManager1", "new-logo.png", "new-logo.png", {137, 80, 78, 71})

        Assert.True(File.Exists(Path.Combine(PortalLogos, "new-logo.png")))
        Assert.EndsWith("images/logos/new-logo.png", visit.Page.GetElementById("PasswordstateLogo").GetAttribute("src"))
        ' The hidden field carries the uploaded name, so that the later Save can store it as the
        ' logo.
        Assert.Equal("new-logo.png", visit.Input("HiddenTitleLogoFileName").Value)
        Await visit.PostAsync("SaveButton")
        Dim reopened = Await PageVisit.OpenAsync()
        Assert.EndsWith("images/logos/new-logo.png", reopened.Page.GetElementById("PasswordstateLogo").GetAttribute("src"))
    End Function

    <Fact>
    Public Async Function FileOfAnotherTypeIsRefusedAndTheLogoStays() As Task
        Dim visit = Await OpenValidAsync()
        Dim logo = visit.Page.GetElementById("PasswordstateLogo").GetAttribute("src")

        ' The browser refuses the file before it posts; were it posted, the server refuses it too.
        Await visit.PostAsync("", "", "notes.txt", Text.Encoding.ASCII.GetBytes("not an image"))

        ' The server must not write a refused file into the logos folder.
        Assert.False(File.Exists(Path.Combine(PortalLogos, "notes.txt")))
        Assert.Equal(logo, visit.Page.GetElementById("PasswordstateLogo").GetAttribute("src"))
        ' The file input's onchange passes the allowed extensions as JSON; only the start of that
        ' call is compared.
        Assert.StartsWith("StandIn_fileChosen(this, {""allowed"":["".png"","".gif"","".jpg"","".jpeg""]", visit.Page.QuerySelector("#AsyncUpload1 input[type=file]").GetAttribute("onchange"))
    End Function

    <Fact>
    Public Async Function RestoreDefaultLogoShowsItAtOnceAndSaveStoresNoCustomLogo() As Task
        Dim visit = Await OpenValidAsync()
        Await visit.PostAsync("RadAjaxManager1", "custom.png", "custom.png", {137, 80, 78, 71})
        Await visit.PostAsync("SaveButton")

        ' An empty argument to the same event target is the restore request, with no file
        ' attached.
        Await visit.PostAsync("RadAjaxManager1", "")

        Assert.EndsWith("images/portal-logo.png", visit.Page.GetElementById("PasswordstateLogo").GetAttribute("src"))
        Await visit.PostAsync("SaveButton")
        ' After the restore, the stored logo setting must be an empty string, and the reopened
        ' page then falls back to the default image.
        Assert.Equal("", StoredSetting("TitleLogo"))
        Dim reopened = Await PageVisit.OpenAsync()
        Assert.EndsWith("images/portal-logo.png", reopened.Page.GetElementById("PasswordstateLogo").GetAttribute("src"))
    End Function

    <Fact>
    Public Async Function ChosenBackgroundImageIsStoredAndTheGalleryReopensOnIt() As Task
        Dim visit = Await OpenValidAsync()
        ' Only gallery images with an onclick handler are listed, in document order; the index in
        ' BrandingImageIndex picks among them.
        Assert.Equal({"blue.png", "green.png", "grey.png"}, visit.Page.QuerySelectorAll("#RadImageGallery1 img[onclick]").Select(Function(image) image.GetAttribute("alt")))
        ' imageNavigate writes the index of the image moved to.
        visit.Input("BrandingImageIndex").Value = "1"

        Await visit.PostAsync("SaveButton")

        ' Index 1 in the list above is green.png, so that name must be stored.
        Assert.Equal("green.png", StoredSetting("BackgroundImage"))
        Dim reopened = Await PageVisit.OpenAsync()
        ' The page writes the stored name into its script, and that script is what reopens the
        ' gallery on the image.
        Assert.Contains("var backgroundImage = 'green.png';", String.Join(vbLf, reopened.Page.Scripts.Select(Function(s) s.Text)))
    End Function

    ' In a browser: the page's script keeps the image chosen through a post that comes before Save.
    <Fact>
    Public Async Function ChosenBackgroundImageStaysChosenThroughAnotherPost() As Task
        Dim saved = Await OpenValidAsync()
        ' Index 0, blue.png, is stored first, so green.png in the file later can only come from
        ' the browser's click.
        saved.Input("BrandingImageIndex").Value = "0"
        Await saved.PostAsync("SaveButton")
        ' Disposing the driver quits the browser even when a step throws.
        Using browser = OpenBrowser()
            browser.Navigate().GoToUrl(PageVisit.Url)
            browser.FindElement(By.LinkText("Branding")).Click()
            browser.FindElement(By.CssSelector("#RadImageGallery1 img[alt='green.png']")).Click()

            Dim scheme = browser.FindElement(By.Id("CSSFile"))
            scheme.FindElement(By.CssSelector("option[value='pink.css']")).Click()
            ' Picking the pink scheme posts the page back; the wait ends when the select element
            ' goes stale.
            Await AwaitPostAsync(scheme)
            Dim save = browser.FindElement(By.Id("SaveButton"))
            save.Click()
            Await AwaitPostAsync(save)
        End Using

        ' This is checked after the browser has quit; green.png shows the choice lasted through
        ' the scheme post.
        Assert.Equal("green.png", StoredSetting("BackgroundImage"))
    End Function

    ' In a browser: Save's check shows the summary's message box and posts nothing, and leaves no block on
    ' the next post.
    <Fact>
    Public Async Function SaveWithARequiredFieldEmptyShowsTheMessageAndLetsTheNextPostThrough() As Task
        Dim saved = Await OpenValidAsync()
        Await saved.PostAsync("SaveButton")
        Dim stored = File.ReadAllText(PageVisit.SettingsFile)
        Using browser = OpenBrowser()
            browser.Navigate().GoToUrl(PageVisit.Url)
            browser.FindElement(By.LinkText("Miscellaneous")).Click()
            ' Clearing a required field gives Save's client-side check something to refuse.
            browser.FindElement(By.Id("BruteForceAttempts")).Clear()

            browser.FindElement(By.Id("SaveButton")).Click()
            Dim message = Await AwaitAlertAsync(browser)
            Assert.Contains("Brute Force Attempts authentiation is a required field", message.Text)
            message.Accept()
            ' After the message is accepted, another post must still go through; the alert the
            ' preview raises comes from the server's response, so it proves the post was made.
            browser.FindElement(By.LinkText("Branding")).Click()
            browser.FindElement(By.Id("PreviewMobileButton")).Click()

            Assert.StartsWith("Please enter the URL of the Password Reset Portal", (Await AwaitAlertAsync(browser)).Text)
        End Using
        ' The file is unchanged, so the refused Save wrote nothing.
        Assert.Equal(stored, File.ReadAllText(PageVisit.SettingsFile))
    End Function

    Private Shared Function OpenBrowser() As ChromeDriver
        ' The browser and driver paths are fixed under /usr/bin; the flags let it run with no
        ' display and cut its own background traffic.
        Dim options As New ChromeOptions With {.BinaryLocation = "/usr/bin/chromium"}
        options.AddArguments("--headless", "--no-sandbox", "--disable-gpu", "--disable-background-networking", "--disable-component-update", "--disable-sync")
        Return New ChromeDriver(ChromeDriverService.CreateDefaultService("/usr/bin", "chromedriver"), options)
    End Function

    Private Shared Async Function AwaitAlertAsync(browser As ChromeDriver) As Task(Of IAlert)
        ' The alert is polled 100 times at 100 ms, about ten seconds; the call after the loop lets
        ' NoAlertPresentException escape, so a missing alert fails the test.
        For attempt = 1 To 100
            Try
                Return browser.SwitchTo().Alert()
            Catch ex As NoAlertPresentException
            End Try
            Await Task.Delay(100)
        Next
        Return browser.SwitchTo().Alert()
    End Function

    ' A post is over once the page it left has gone.
    Private Shared Async Function AwaitPostAsync(element As IWebElement) As Task
        ' Reading Enabled touches the element, and once its page has been replaced the driver
        ' throws StaleElementReferenceException, which ends the wait; after 100 tries it returns
        ' quietly, and the assertions that follow must catch a post that never happened.
        For attempt = 1 To 100
            Try
                Dim unused = element.Enabled
            Catch ex As StaleElementReferenceException
                Return
            End Try
            Await Task.Delay(100)
        Next
    End Function
End Class
