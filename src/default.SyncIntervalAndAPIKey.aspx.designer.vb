Namespace ASP
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "14 Hours"

        __ctrl0.Value = "840"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 25621, 55, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control136() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "15 Hours"

        __ctrl0.Value = "900"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 25738, 55, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control137() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "16 Hours"

        __ctrl0.Value = "960"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 25855, 55, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "17 Hours"

        __ctrl0.Value = "1020"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 25972, 56, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "18 Hours"

        __ctrl0.Value = "1080"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 26090, 56, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "19 Hours"

        __ctrl0.Value = "1140"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 26208, 56, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "20 Hours"

        __ctrl0.Value = "1200"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 26326, 56, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control142() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "21 Hours"

        __ctrl0.Value = "1260"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 26444, 56, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "22 Hours"

        __ctrl0.Value = "1320"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 26562, 56, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control144() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "23 Hours"

        __ctrl0.Value = "1380"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 26680, 56, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control145() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "24 Hours"

        __ctrl0.Value = "1440"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 26798, 56, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control109(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = Me.__BuildControl__control110()

        __ctrl.Add(__ctrl0)

        Dim __ctrl1 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl1 = Me.__BuildControl__control111()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl2 = Me.__BuildControl__control112()

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl3 = Me.__BuildControl__control113()

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl4 = Me.__BuildControl__control114()

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl5 = Me.__BuildControl__control115()

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl6 = Me.__BuildControl__control116()

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl7 = Me.__BuildControl__control117()

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl8 = Me.__BuildControl__control118()

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl9 = Me.__BuildControl__control119()

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl10 = Me.__BuildControl__control120()

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl11 = Me.__BuildControl__control121()

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl12 = Me.__BuildControl__control122()

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl13 = Me.__BuildControl__control123()

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl14 = Me.__BuildControl__control124()

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl15 = Me.__BuildControl__control125()

        __ctrl.Add(__ctrl15)

        Dim __ctrl16 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl16 = Me.__BuildControl__control126()

        __ctrl.Add(__ctrl16)

        Dim __ctrl17 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl17 = Me.__BuildControl__control127()

        __ctrl.Add(__ctrl17)

        Dim __ctrl18 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl18 = Me.__BuildControl__control128()

        __ctrl.Add(__ctrl18)

        Dim __ctrl19 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl19 = Me.__BuildControl__control129()

        __ctrl.Add(__ctrl19)

        Dim __ctrl20 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl20 = Me.__BuildControl__control130()

        __ctrl.Add(__ctrl20)

        Dim __ctrl21 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl21 = Me.__BuildControl__control131()

        __ctrl.Add(__ctrl21)

        Dim __ctrl22 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl22 = Me.__BuildControl__control132()

        __ctrl.Add(__ctrl22)

        Dim __ctrl23 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl23 = Me.__BuildControl__control133()

        __ctrl.Add(__ctrl23)

        Dim __ctrl24 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl24 = Me.__BuildControl__control134()

        __ctrl.Add(__ctrl24)

        Dim __ctrl25 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl25 = Me.__BuildControl__control135()

        __ctrl.Add(__ctrl25)

        Dim __ctrl26 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl26 = Me.__BuildControl__control136()

        __ctrl.Add(__ctrl26)

        Dim __ctrl27 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl27 = Me.__BuildControl__control137()

        __ctrl.Add(__ctrl27)

        Dim __ctrl28 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl28 = Me.__BuildControl__control138()

        __ctrl.Add(__ctrl28)

        Dim __ctrl29 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl29 = Me.__BuildControl__control139()

        __ctrl.Add(__ctrl29)

        Dim __ctrl30 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl30 = Me.__BuildControl__control140()

        __ctrl.Add(__ctrl30)

        Dim __ctrl31 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl31 = Me.__BuildControl__control141()

        __ctrl.Add(__ctrl31)

        Dim __ctrl32 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl32 = Me.__BuildControl__control142()

        __ctrl.Add(__ctrl32)

        Dim __ctrl33 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl33 = Me.__BuildControl__control143()

        __ctrl.Add(__ctrl33)

        Dim __ctrl34 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl34 = Me.__BuildControl__control144()

        __ctrl.Add(__ctrl34)

        Dim __ctrl35 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl35 = Me.__BuildControl__control145()

        __ctrl.Add(__ctrl35)

    End Sub

    '''<summary>
    '''__BuildControlADSyncInterval control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlADSyncInterval() As Global.Telerik.Web.UI.RadComboBox

        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox

        Me.ADSyncInterval = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ADSyncInterval"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(180.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.AutoPostBack = True

        Me.__BuildControl__control109(__ctrl.Items)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 22447, 4549, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control146() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>                                 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26996, 487, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlActiveDirectoryOptionsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlActiveDirectoryOptionsPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.ActiveDirectoryOptionsPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "ActiveDirectoryOptionsPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control28()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl2 = Me.__BuildControlADNoSecurityGroups()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control32()

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.RadioButtonList
        __ctrl4 = Me.__BuildControlShowDomainList()

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control36()

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadComboBox
        __ctrl6 = Me.__BuildControlEnrollmentEmailDays()

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control68()

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadComboBox
        __ctrl8 = Me.__BuildControlAD_HourRadComboBox()

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control94()

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadComboBox
        __ctrl10 = Me.__BuildControlAD_MinuteRadComboBox()

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control108()

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadComboBox
        __ctrl12 = Me.__BuildControlADSyncInterval()

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control146()

        __parser.AddParsedSubObject(__ctrl13)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 10166, 17339, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of Active Directory Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 <!-- Beginning of API Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27505, 146, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        The" & _
            " API(s) in Passwordstate can also be use for the Auto-Enrollment feature for the " & _
            "Password Reset Portal. Please refer to one of the API Documentation pages under t" & _
            "he Help Menu -> Web API Documenation for further information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /" & _
            "><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">Anonymous " & _
            "API Key</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <tabl" & _
            "e cellpadding=""0"" cellspacing=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      " & _
            "              <td valign=""top"" style=""height: 35px; width: 65px;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27703, 719, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlLabel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label
        __ctrl = New Global.System.Web.UI.WebControls.Label

        Me.Label2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "Label2"

        __ctrl.Text = "API Key"

        __ctrl.Font.Bold = True

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28422, 82, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control149() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <td valign=""top"" style=""height: 35px;"">")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28504, 120, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlAPIKey control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAPIKey() As Global.System.Web.UI.WebControls.TextBox

        Dim __ctrl As Global.System.Web.UI.WebControls.TextBox
        __ctrl = New Global.System.Web.UI.WebControls.TextBox

        Me.APIKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "APIKey"

        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28624, 68, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control150() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28692, 46, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control151() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("Generate New Key")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28814, 16, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlGenerateNewKeyButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenerateNewKeyButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        Me.GenerateNewKeyButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GenerateNewKeyButton"

        __ctrl.CssClass = "stLink2"

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control151()

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28738, 109, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control152() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 28847, 263, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlAPIKeyPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAPIKeyPage() As Global.Telerik.Web.UI.RadPageView

        Dim __ctrl As Global.Telerik.Web.UI.RadPageView
        __ctrl = New Global.Telerik.Web.UI.RadPageView

        Me.APIKeyPage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "APIKeyPage"

        Dim __parser As Global.System.Web.UI.IParserAccessor
        __parser = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control148()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        __ctrl2 = Me.__BuildControlLabel2()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control149()

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.TextBox
        __ctrl4 = Me.__BuildControlAPIKey()

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control150()

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl6 = Me.__BuildControlGenerateNewKeyButton()

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control152()

        __parser.AddParsedSubObject(__ctrl7)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 27651, 1481, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control153() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- End of API Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of Branding Tab" & _
            " -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 29132, 113, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control154() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        Please" & _
            " choose the color scheme and background image for the Password Reset Portal below" & _
            "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <br /" & _
            "><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <legend class=""title"">Color" & _
            " Scheme & Custom CSS</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                  Please select the color scheme you would like to s" & _
            "how on the Password Reset Portal.                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 29299, 587, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "Blue"

        __ctrl0.Value = "default.css"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 30116, 59, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control157() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "Cyan"

        __ctrl0.Value = "cyan.css"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 30213, 56, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control158() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "Dark Cyan"

        __ctrl0.Value = "dark-cyan.css"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 30307, 66, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "Dark Green"

        __ctrl0.Value = "dark-green.css"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 30411, 68, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control160() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "Deep Orange"

        __ctrl0.Value = "deep-orange.css"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 30517, 70, False)

        Return __ctrl0

    End Function

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control161() As Global.Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl0 As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl0 = New Global.Telerik.Web.UI.RadComboBoxItem

        __ctrl0.ApplyStyleSheetSkin(Me)

        __ctrl0.Text = "Gray"

        __ctrl0.Value = "gray.css"

        Me.__PageInspector_SetTraceData(__ctrl0, Nothing, 30625, 56, False)

        Return __ctrl0

    End Function

End Class
End Namespace
