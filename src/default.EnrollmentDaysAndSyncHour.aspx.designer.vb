Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class admin_passwordresetportal_systemsettings_default_aspx
    Inherits Global.admin_passwordresetportal_systemsettings_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "28"
        item.Value = "28"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 15457, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "29"
        item.Value = "29"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 15563, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "30"
        item.Value = "30"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 15669, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control37(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control38())
        __ctrl.Add(Me.__BuildControl__control39())
        __ctrl.Add(Me.__BuildControl__control40())
        __ctrl.Add(Me.__BuildControl__control41())
        __ctrl.Add(Me.__BuildControl__control42())
        __ctrl.Add(Me.__BuildControl__control43())
        __ctrl.Add(Me.__BuildControl__control44())
        __ctrl.Add(Me.__BuildControl__control45())
        __ctrl.Add(Me.__BuildControl__control46())
        __ctrl.Add(Me.__BuildControl__control47())
        __ctrl.Add(Me.__BuildControl__control48())
        __ctrl.Add(Me.__BuildControl__control49())
        __ctrl.Add(Me.__BuildControl__control50())
        __ctrl.Add(Me.__BuildControl__control51())
        __ctrl.Add(Me.__BuildControl__control52())
        __ctrl.Add(Me.__BuildControl__control53())
        __ctrl.Add(Me.__BuildControl__control54())
        __ctrl.Add(Me.__BuildControl__control55())
        __ctrl.Add(Me.__BuildControl__control56())
        __ctrl.Add(Me.__BuildControl__control57())
        __ctrl.Add(Me.__BuildControl__control58())
        __ctrl.Add(Me.__BuildControl__control59())
        __ctrl.Add(Me.__BuildControl__control60())
        __ctrl.Add(Me.__BuildControl__control61())
        __ctrl.Add(Me.__BuildControl__control62())
        __ctrl.Add(Me.__BuildControl__control63())
        __ctrl.Add(Me.__BuildControl__control64())
        __ctrl.Add(Me.__BuildControl__control65())
        __ctrl.Add(Me.__BuildControl__control66())
        __ctrl.Add(Me.__BuildControl__control67())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEnrollmentEmailDays() As RadComboBox
        Dim combo As New RadComboBox()
        Me.EnrollmentEmailDays = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "EnrollmentEmailDays"
        combo.Skin = "Metro"
        combo.DropDownWidth = New Unit(280.0R, UnitType.Pixel)
        combo.DropDownCssClass = "multipleRowsColumns"
        combo.Width = New Unit(45.0R, UnitType.Pixel)
        Me.__BuildControl__control37(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 12346, 3505, False})
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As LiteralControl
        Dim literal As New LiteralControl("&nbsp;&nbsp;Days&nbsp;" & vbCrLf &
            "                                                <br /><br />" & vbCrLf &
            "                                                (Selecting 0 will disable automatic emails being sent. These automatic emails are also only sent to new users who have been added as part of the AD Sync process performed via the Passwordstate Windows Service. You can also send these emails manually to users either via the Verification Policies or User Account Management screens)" & vbCrLf &
            "                                 <br /><br />" & vbCrLf &
            "                            <table>" & vbCrLf &
            "                                <tr>" & vbCrLf &
            "                                    <td valign=""middle"">" & vbCrLf &
            "                                        <strong>Synchronize Security Group Memberships at:</strong><br />" & vbCrLf &
            "                                        (You can also perform a Manual Synchronization for specific security groups on the screen Administration -> Password Reset Portal Administration -> Security Groups)                                        " & vbCrLf &
            "                                        <br /><br />" & vbCrLf &
            "                                        <table>" & vbCrLf &
            "                                            <tr>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">Once a day at:</td>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">&nbsp;</td>" & vbCrLf &
            "                                                <td style=""vertical-align: top;"">" & vbCrLf &
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15851, 1484, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 17601, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "01"
        item.Value = "01"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 17707, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "02"
        item.Value = "02"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 17813, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "03"
        item.Value = "03"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 17919, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control74() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "04"
        item.Value = "04"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18025, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "05"
        item.Value = "05"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18131, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "06"
        item.Value = "06"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18237, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "07"
        item.Value = "07"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18343, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control78() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "08"
        item.Value = "08"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18449, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control79() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "09"
        item.Value = "09"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18555, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control80() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "10"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18661, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "11"
        item.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18767, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "12"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18873, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control83() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "13"
        item.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 18979, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control84() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "14"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19085, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control85() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "15"
        item.Value = "15"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19191, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control86() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "16"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19297, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "17"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19403, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "18"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19509, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "19"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19615, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "20"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19721, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "21"
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19827, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "22"
        item.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 19933, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "23"
        item.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 20039, 48, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control69(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control70())
        __ctrl.Add(Me.__BuildControl__control71())
        __ctrl.Add(Me.__BuildControl__control72())
        __ctrl.Add(Me.__BuildControl__control73())
        __ctrl.Add(Me.__BuildControl__control74())
        __ctrl.Add(Me.__BuildControl__control75())
        __ctrl.Add(Me.__BuildControl__control76())
        __ctrl.Add(Me.__BuildControl__control77())
        __ctrl.Add(Me.__BuildControl__control78())
        __ctrl.Add(Me.__BuildControl__control79())
        __ctrl.Add(Me.__BuildControl__control80())
        __ctrl.Add(Me.__BuildControl__control81())
        __ctrl.Add(Me.__BuildControl__control82())
        __ctrl.Add(Me.__BuildControl__control83())
        __ctrl.Add(Me.__BuildControl__control84())
        __ctrl.Add(Me.__BuildControl__control85())
        __ctrl.Add(Me.__BuildControl__control86())
        __ctrl.Add(Me.__BuildControl__control87())
        __ctrl.Add(Me.__BuildControl__control88())
        __ctrl.Add(Me.__BuildControl__control89())
        __ctrl.Add(Me.__BuildControl__control90())
        __ctrl.Add(Me.__BuildControl__control91())
        __ctrl.Add(Me.__BuildControl__control92())
        __ctrl.Add(Me.__BuildControl__control93())
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAD_HourRadComboBox() As RadComboBox
        Dim combo As New RadComboBox()
        Me.AD_HourRadComboBox = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "AD_HourRadComboBox"
        combo.Skin = "Metro"
        combo.DropDownWidth = New Unit(280.0R, UnitType.Pixel)
        combo.DropDownCssClass = "multipleRowsColumns"
        combo.Width = New Unit(45.0R, UnitType.Pixel)
        Me.__BuildControl__control69(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 17335, 2886, False})
        Return combo
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                &nbsp;Hour" & vbCrLf &
            "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 20221, 106, True})
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control96() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "00"
        item.Value = "00"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 20587, 48, False})
        Return item
    End Function

End Class
End Namespace
