Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default

    '''<summary>
    '''__BuildControl__control25 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control25() As Global.Telerik.Web.UI.RadTab
        Dim ctrl As Global.Telerik.Web.UI.RadTab

        ctrl = New Global.Telerik.Web.UI.RadTab()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Syslog Server"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9730, 54, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control18 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control18(ByVal __ctrl As Global.Telerik.Web.UI.RadTabCollection)
        Dim ctrl As Global.Telerik.Web.UI.RadTab

        ctrl = Me.__BuildControl__control19
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control20
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control21
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control22
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control23
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control24
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control25
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlRadTabStrip1 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim ctrl As Global.Telerik.Web.UI.RadTabStrip

        ctrl = New Global.Telerik.Web.UI.RadTabStrip()
        Me.RadTabStrip1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadTabStrip1"
        ctrl.Orientation = Global.Telerik.Web.UI.TabStripOrientation.HorizontalTop
        ctrl.SelectedIndex = 0
        ctrl.MultiPageID = "RadMultiPage1"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = false
        ctrl.Width = New System.Web.UI.WebControls.Unit(993, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control18(ctrl.Tabs)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9025, 820, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control26 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control26() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <!-- no spaces between the tabstrip and multipage, in order to" & _
                " remove unnecessary whitespace -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 9845, 124, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control27 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control27() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <!-- Beginning of Active Directory Options Tab -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10078, 88, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control28 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control28() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        Please specify" & _
                " the schedule options below for synchronizing the membership of Security Groups " & _
                "below. Once accounts have been synchronized and added to the 'User Accounts and" & _
                " Enrollment Status' screen, the user can enrol to use the Password Reset Porta" & _
                "l feature." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _
                "          <fieldset style=""height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <legend class=""title"">Active Direct" & _
                "ory Security Group Membership Options</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <div style=""pad" & _
                "ding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <s" & _
                "trong>When a user is removed from a Security Group, and that user no longer belon" & _
                "gs to any Security Groups in the Password Reset Portal, perform the following:</s" & _
                "trong>&nbsp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 10234, 913, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control30 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control30() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "0"
        ctrl.Text = "Delete the User's Account from Password Reset Portal"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control31 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control31() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "1"
        ctrl.Selected = true
        ctrl.Text = "Do Nothing"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control29 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control29(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = Me.__BuildControl__control30
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control31
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlADNoSecurityGroups builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlADNoSecurityGroups() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ADNoSecurityGroups = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ADNoSecurityGroups"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control29(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 11147, 365, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control32 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control32() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                             <s" & _
                "trong>Show a Domain dropdown List on the Password Reset Portal screens:</strong>&nb" & _
                "sp;<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 11512, 229, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control34 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control34() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "True"
        ctrl.Text = "Yes"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control35 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control35() As Global.System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem()
        ctrl.Value = "False"
        ctrl.Text = "No"

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control33 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control33(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = Me.__BuildControl__control34
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control35
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlShowDomainList builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlShowDomainList() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowDomainList = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowDomainList"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        Me.__BuildControl__control33(ctrl.Items)
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 11741, 295, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control36 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control36() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <s" & _
                "trong>When new users are added as part of the Security Group synchronization proc" & _
                "ess (performed by the Passwordstate Windows Service), space out the 3 Enrollment " & _
                "emails by:</strong>&nbsp;<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 ")
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 12036, 310, True)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control38 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control38() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "0"
        ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 12613, 46, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control39 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control39() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "2"
        ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 12717, 46, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control40 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control40() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "3"
        ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 12821, 46, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control41 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control41() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "4"
        ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 12925, 46, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control42 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control42() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "5"
        ctrl.Value = "5"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13029, 46, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control43 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control43() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "6"
        ctrl.Value = "6"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13133, 46, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control44 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control44() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "7"
        ctrl.Value = "7"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13237, 46, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control45 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "8"
        ctrl.Value = "8"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13341, 46, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control46 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control46() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "9"
        ctrl.Value = "9"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13445, 46, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control47 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control47() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "10"
        ctrl.Value = "10"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13549, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control48 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control48() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "11"
        ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13655, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control49 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control49() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "12"
        ctrl.Value = "12"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13761, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control50 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control50() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "13"
        ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13867, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control51 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "14"
        ctrl.Value = "14"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 13973, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control52 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "15"
        ctrl.Value = "15"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 14079, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control53 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "16"
        ctrl.Value = "16"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 14185, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control54 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "17"
        ctrl.Value = "17"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 14291, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control55 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "18"
        ctrl.Value = "18"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 14397, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control56 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "19"
        ctrl.Value = "19"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 14503, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control57 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "20"
        ctrl.Value = "20"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 14609, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control58 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "21"
        ctrl.Value = "21"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 14715, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control59 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "22"
        ctrl.Value = "22"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 14821, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control60 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "23"
        ctrl.Value = "23"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 14927, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control61 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "24"
        ctrl.Value = "24"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 15033, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control62 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "25"
        ctrl.Value = "25"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 15139, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control63 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control63() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "26"
        ctrl.Value = "26"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 15245, 48, False)

        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control64 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Global.Telerik.Web.UI.RadComboBoxItem

        ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "27"
        ctrl.Value = "27"
        Me.__PageInspector_SetTraceData(ctrl, Nothing, 15351, 48, False)

        Return ctrl
    End Function

End Class
End Namespace
