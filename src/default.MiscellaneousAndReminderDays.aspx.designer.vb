Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlMiscellaneousPage() As Global.Telerik.Web.UI.RadPageView
        Dim pageView As New Global.Telerik.Web.UI.RadPageView()
        MiscellaneousPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "MiscellaneousPage"
        Dim introLiteral As LiteralControl = __BuildControl__control199()
        Dim parser As IParserAccessor = pageView
        parser.AddParsedSubObject(introLiteral)
        Dim portalUrlBox As TextBox = __BuildControlPasswordResetPortalURL()
        parser.AddParsedSubObject(portalUrlBox)
        Dim portalUrlLiteral As LiteralControl = __BuildControl__control200()
        parser.AddParsedSubObject(portalUrlLiteral)
        Dim exitUrlBox As TextBox = __BuildControlExitReturnURL()
        parser.AddParsedSubObject(exitUrlBox)
        Dim exitUrlLiteral As LiteralControl = __BuildControl__control201()
        parser.AddParsedSubObject(exitUrlLiteral)
        Dim eventLogCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlEventLogMonitor()
        parser.AddParsedSubObject(eventLogCombo)
        Dim eventLogLiteral As LiteralControl = __BuildControl__control207()
        parser.AddParsedSubObject(eventLogLiteral)
        Dim infoImage As Image = __BuildControlImage1()
        parser.AddParsedSubObject(infoImage)
        Dim imageLiteral As LiteralControl = __BuildControl__control208()
        parser.AddParsedSubObject(imageLiteral)
        Dim regExList As RadioButtonList = __BuildControlUseRegExMatchingBadPasswords()
        parser.AddParsedSubObject(regExList)
        Dim regExLiteral As LiteralControl = __BuildControl__control212()
        parser.AddParsedSubObject(regExLiteral)
        Dim bruteForceBox As TextBox = __BuildControlBruteForceAttempts()
        parser.AddParsedSubObject(bruteForceBox)
        Dim bruteForceLiteral As LiteralControl = __BuildControl__control213()
        parser.AddParsedSubObject(bruteForceLiteral)
        Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 40439, 3731, False})
        Return pageView
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                <!-- End of Miscellaneous Tab -->" & vbCrLf & "                                " & vbCrLf & "                <!-- Beginning of PasswordExpiryReminderPage Tab -->" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 44170, 173, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                    <div style=""padding: 10px;"">" & vbCrLf & "                        Emails reminders can be sent to uses to remind them their password in Active Directory will soon expire. To do so, please customize the Password Expiry Reminder template below as required, and also specify the frequency and timing of the emails being sent.<br /><br />" & vbCrLf & "                        <fieldset style=""width: 890px; height: 100%;"">" & vbCrLf & "                            <legend class=""title"">Password Expiry Reminder Settings</legend>" & vbCrLf & "                                <div style=""padding: 10px;"">" & vbCrLf & vbCrLf & "                                <table style=""padding: 0px; border: 0px;"">" & vbCrLf & "                                    <tr>" & vbCrLf & "                                        <td style=""vertical-align: top;"">" & vbCrLf & "                                            <strong>Send emails on the number of days prior to a password reset being required:</strong><br />" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 44411, 957, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "14 Days"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "7 Days"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "3 Days"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "2 Days"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As ListItem
        Dim item As New ListItem()
        item.Value = "True"
        item.Text = "1 Day"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control216(items As ListItemCollection)
        Dim item14 As ListItem = __BuildControl__control217()
        items.Add(item14)
        Dim item7 As ListItem = __BuildControl__control218()
        items.Add(item7)
        Dim item3 As ListItem = __BuildControl__control219()
        items.Add(item3)
        Dim item2 As ListItem = __BuildControl__control220()
        items.Add(item2)
        Dim item1 As ListItem = __BuildControl__control221()
        items.Add(item1)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlSendReminderEmailDays() As CheckBoxList
        Dim checkList As New CheckBoxList()
        SendReminderEmailDays = checkList
        checkList.ApplyStyleSheetSkin(Me)
        checkList.ID = "SendReminderEmailDays"
        checkList.RepeatDirection = RepeatDirection.Horizontal
        __BuildControl__control216(checkList.Items)
        Me.__PageInspector_SetTraceData(New Object() {checkList, Nothing, 45368, 644, False})
        Return checkList
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""vertical-align: top; width: 30px;""></td>" & vbCrLf & "                                        <td style=""vertical-align: top;"">" & vbCrLf & "                                             <strong>Specify the time of day the emails are sent:</strong><br />" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46012, 375, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control224() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46678, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control225() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46784, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control226() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46890, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control227() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 46996, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control228() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47102, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control229() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47208, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control230() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47314, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control231() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47420, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control232() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47526, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control233() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47632, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control234() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47738, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control235() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47844, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control236() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 47950, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control237() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48056, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control238() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48162, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control239() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48268, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control240() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48374, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control241() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48480, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48586, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control243() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48692, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control244() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48798, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control245() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 48904, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control246() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49010, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control247() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim item As New Global.Telerik.Web.UI.RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 49116, 48, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control223(items As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        items.Add(__BuildControl__control224())
        items.Add(__BuildControl__control225())
        items.Add(__BuildControl__control226())
        items.Add(__BuildControl__control227())
        items.Add(__BuildControl__control228())
        items.Add(__BuildControl__control229())
        items.Add(__BuildControl__control230())
        items.Add(__BuildControl__control231())
        items.Add(__BuildControl__control232())
        items.Add(__BuildControl__control233())
        items.Add(__BuildControl__control234())
        items.Add(__BuildControl__control235())
        items.Add(__BuildControl__control236())
        items.Add(__BuildControl__control237())
        items.Add(__BuildControl__control238())
        items.Add(__BuildControl__control239())
        items.Add(__BuildControl__control240())
        items.Add(__BuildControl__control241())
        items.Add(__BuildControl__control242())
        items.Add(__BuildControl__control243())
        items.Add(__BuildControl__control244())
        items.Add(__BuildControl__control245())
        items.Add(__BuildControl__control246())
        items.Add(__BuildControl__control247())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlEmailReminderHour() As Global.Telerik.Web.UI.RadComboBox
        Dim combo As New Global.Telerik.Web.UI.RadComboBox()
        EmailReminderHour = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "EmailReminderHour"
        combo.Skin = "Metro"
        combo.Width = New Unit(45.0, UnitType.Pixel)
        combo.DropDownWidth = New Unit(280.0, UnitType.Pixel)
        combo.DropDownCssClass = "multipleRowsColumns"
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control223(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 46387, 2911, False})
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control248() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                &nbsp;Hour" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49298, 106, True})
        Return literal
    End Function
End Class
End Namespace
